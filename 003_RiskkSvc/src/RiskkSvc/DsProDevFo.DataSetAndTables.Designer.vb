Option Strict Off
Option Explicit On

Namespace RiskkSvc

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProDevFo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProDevFo
    Inherits Global.System.Data.DataSet

    Private tableFoLnkPositionTrnHst As FoLnkPositionTrnHstDataTable

    Private tableFoCurOrderTrnHst As FoCurOrderTrnHstDataTable

    Private tableFoLnkPositionTrn As FoLnkPositionTrnDataTable

    Private tablepGetCurHedgeFWDMstList As pGetCurHedgeFWDMstListDataTable

    Private tableFoCurOrderTrn As FoCurOrderTrnDataTable

    Private tablepGetCurHedgeOthAssetMstList As pGetCurHedgeOthAssetMstListDataTable

    Private tablespFoFWDGetCurHedgeData As spFoFWDGetCurHedgeDataDataTable

    Private tableFoDevMstFundView As FoDevMstFundViewDataTable

    Private tablesp_GetDevMstFundView As sp_GetDevMstFundViewDataTable

    Private tablepGetCurFWDMaturityList As pGetCurFWDMaturityListDataTable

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
            If (Not (ds.Tables("FoLnkPositionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoLnkPositionTrnHstDataTable(ds.Tables("FoLnkPositionTrnHst")))
            End If
            If (Not (ds.Tables("FoCurOrderTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoCurOrderTrnHstDataTable(ds.Tables("FoCurOrderTrnHst")))
            End If
            If (Not (ds.Tables("FoLnkPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoLnkPositionTrnDataTable(ds.Tables("FoLnkPositionTrn")))
            End If
            If (Not (ds.Tables("pGetCurHedgeFWDMstList")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurHedgeFWDMstListDataTable(ds.Tables("pGetCurHedgeFWDMstList")))
            End If
            If (Not (ds.Tables("FoCurOrderTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoCurOrderTrnDataTable(ds.Tables("FoCurOrderTrn")))
            End If
            If (Not (ds.Tables("pGetCurHedgeOthAssetMstList")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurHedgeOthAssetMstListDataTable(ds.Tables("pGetCurHedgeOthAssetMstList")))
            End If
            If (Not (ds.Tables("spFoFWDGetCurHedgeData")) Is Nothing) Then
                MyBase.Tables.Add(New spFoFWDGetCurHedgeDataDataTable(ds.Tables("spFoFWDGetCurHedgeData")))
            End If
            If (Not (ds.Tables("FoDevMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New FoDevMstFundViewDataTable(ds.Tables("FoDevMstFundView")))
            End If
            If (Not (ds.Tables("sp_GetDevMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetDevMstFundViewDataTable(ds.Tables("sp_GetDevMstFundView")))
            End If
            If (Not (ds.Tables("pGetCurFWDMaturityList")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurFWDMaturityListDataTable(ds.Tables("pGetCurFWDMaturityList")))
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
    Public ReadOnly Property FoLnkPositionTrnHst() As FoLnkPositionTrnHstDataTable
        Get
            Return Me.tableFoLnkPositionTrnHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoCurOrderTrnHst() As FoCurOrderTrnHstDataTable
        Get
            Return Me.tableFoCurOrderTrnHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoLnkPositionTrn() As FoLnkPositionTrnDataTable
        Get
            Return Me.tableFoLnkPositionTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGetCurHedgeFWDMstList() As pGetCurHedgeFWDMstListDataTable
        Get
            Return Me.tablepGetCurHedgeFWDMstList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoCurOrderTrn() As FoCurOrderTrnDataTable
        Get
            Return Me.tableFoCurOrderTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGetCurHedgeOthAssetMstList() As pGetCurHedgeOthAssetMstListDataTable
        Get
            Return Me.tablepGetCurHedgeOthAssetMstList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spFoFWDGetCurHedgeData() As spFoFWDGetCurHedgeDataDataTable
        Get
            Return Me.tablespFoFWDGetCurHedgeData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoDevMstFundView() As FoDevMstFundViewDataTable
        Get
            Return Me.tableFoDevMstFundView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetDevMstFundView() As sp_GetDevMstFundViewDataTable
        Get
            Return Me.tablesp_GetDevMstFundView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pGetCurFWDMaturityList() As pGetCurFWDMaturityListDataTable
        Get
            Return Me.tablepGetCurFWDMaturityList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProDevFo = CType(MyBase.Clone,DsProDevFo)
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
            If (Not (ds.Tables("FoLnkPositionTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoLnkPositionTrnHstDataTable(ds.Tables("FoLnkPositionTrnHst")))
            End If
            If (Not (ds.Tables("FoCurOrderTrnHst")) Is Nothing) Then
                MyBase.Tables.Add(New FoCurOrderTrnHstDataTable(ds.Tables("FoCurOrderTrnHst")))
            End If
            If (Not (ds.Tables("FoLnkPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoLnkPositionTrnDataTable(ds.Tables("FoLnkPositionTrn")))
            End If
            If (Not (ds.Tables("pGetCurHedgeFWDMstList")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurHedgeFWDMstListDataTable(ds.Tables("pGetCurHedgeFWDMstList")))
            End If
            If (Not (ds.Tables("FoCurOrderTrn")) Is Nothing) Then
                MyBase.Tables.Add(New FoCurOrderTrnDataTable(ds.Tables("FoCurOrderTrn")))
            End If
            If (Not (ds.Tables("pGetCurHedgeOthAssetMstList")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurHedgeOthAssetMstListDataTable(ds.Tables("pGetCurHedgeOthAssetMstList")))
            End If
            If (Not (ds.Tables("spFoFWDGetCurHedgeData")) Is Nothing) Then
                MyBase.Tables.Add(New spFoFWDGetCurHedgeDataDataTable(ds.Tables("spFoFWDGetCurHedgeData")))
            End If
            If (Not (ds.Tables("FoDevMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New FoDevMstFundViewDataTable(ds.Tables("FoDevMstFundView")))
            End If
            If (Not (ds.Tables("sp_GetDevMstFundView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetDevMstFundViewDataTable(ds.Tables("sp_GetDevMstFundView")))
            End If
            If (Not (ds.Tables("pGetCurFWDMaturityList")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurFWDMaturityListDataTable(ds.Tables("pGetCurFWDMaturityList")))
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
        Me.tableFoLnkPositionTrnHst = CType(MyBase.Tables("FoLnkPositionTrnHst"),FoLnkPositionTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoLnkPositionTrnHst) Is Nothing) Then
                Me.tableFoLnkPositionTrnHst.InitVars
            End If
        End If
        Me.tableFoCurOrderTrnHst = CType(MyBase.Tables("FoCurOrderTrnHst"),FoCurOrderTrnHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCurOrderTrnHst) Is Nothing) Then
                Me.tableFoCurOrderTrnHst.InitVars
            End If
        End If
        Me.tableFoLnkPositionTrn = CType(MyBase.Tables("FoLnkPositionTrn"),FoLnkPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoLnkPositionTrn) Is Nothing) Then
                Me.tableFoLnkPositionTrn.InitVars
            End If
        End If
        Me.tablepGetCurHedgeFWDMstList = CType(MyBase.Tables("pGetCurHedgeFWDMstList"),pGetCurHedgeFWDMstListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetCurHedgeFWDMstList) Is Nothing) Then
                Me.tablepGetCurHedgeFWDMstList.InitVars
            End If
        End If
        Me.tableFoCurOrderTrn = CType(MyBase.Tables("FoCurOrderTrn"),FoCurOrderTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoCurOrderTrn) Is Nothing) Then
                Me.tableFoCurOrderTrn.InitVars
            End If
        End If
        Me.tablepGetCurHedgeOthAssetMstList = CType(MyBase.Tables("pGetCurHedgeOthAssetMstList"),pGetCurHedgeOthAssetMstListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetCurHedgeOthAssetMstList) Is Nothing) Then
                Me.tablepGetCurHedgeOthAssetMstList.InitVars
            End If
        End If
        Me.tablespFoFWDGetCurHedgeData = CType(MyBase.Tables("spFoFWDGetCurHedgeData"),spFoFWDGetCurHedgeDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFoFWDGetCurHedgeData) Is Nothing) Then
                Me.tablespFoFWDGetCurHedgeData.InitVars
            End If
        End If
        Me.tableFoDevMstFundView = CType(MyBase.Tables("FoDevMstFundView"),FoDevMstFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoDevMstFundView) Is Nothing) Then
                Me.tableFoDevMstFundView.InitVars
            End If
        End If
        Me.tablesp_GetDevMstFundView = CType(MyBase.Tables("sp_GetDevMstFundView"),sp_GetDevMstFundViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetDevMstFundView) Is Nothing) Then
                Me.tablesp_GetDevMstFundView.InitVars
            End If
        End If
        Me.tablepGetCurFWDMaturityList = CType(MyBase.Tables("pGetCurFWDMaturityList"),pGetCurFWDMaturityListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetCurFWDMaturityList) Is Nothing) Then
                Me.tablepGetCurFWDMaturityList.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProDevFo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProDevFo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoLnkPositionTrnHst = New FoLnkPositionTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoLnkPositionTrnHst)
        Me.tableFoCurOrderTrnHst = New FoCurOrderTrnHstDataTable()
        MyBase.Tables.Add(Me.tableFoCurOrderTrnHst)
        Me.tableFoLnkPositionTrn = New FoLnkPositionTrnDataTable()
        MyBase.Tables.Add(Me.tableFoLnkPositionTrn)
        Me.tablepGetCurHedgeFWDMstList = New pGetCurHedgeFWDMstListDataTable()
        MyBase.Tables.Add(Me.tablepGetCurHedgeFWDMstList)
        Me.tableFoCurOrderTrn = New FoCurOrderTrnDataTable()
        MyBase.Tables.Add(Me.tableFoCurOrderTrn)
        Me.tablepGetCurHedgeOthAssetMstList = New pGetCurHedgeOthAssetMstListDataTable()
        MyBase.Tables.Add(Me.tablepGetCurHedgeOthAssetMstList)
        Me.tablespFoFWDGetCurHedgeData = New spFoFWDGetCurHedgeDataDataTable()
        MyBase.Tables.Add(Me.tablespFoFWDGetCurHedgeData)
        Me.tableFoDevMstFundView = New FoDevMstFundViewDataTable()
        MyBase.Tables.Add(Me.tableFoDevMstFundView)
        Me.tablesp_GetDevMstFundView = New sp_GetDevMstFundViewDataTable()
        MyBase.Tables.Add(Me.tablesp_GetDevMstFundView)
        Me.tablepGetCurFWDMaturityList = New pGetCurFWDMaturityListDataTable()
        MyBase.Tables.Add(Me.tablepGetCurFWDMaturityList)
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
        Dim ds As DsProDevFo = New DsProDevFo()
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
    Public Delegate Sub FoLnkPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoLnkPositionTrnHstRowChangeEvent)

    Partial Public Class FoLnkPositionTrnHstDataTable

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnqBankAccNo As Global.System.Data.DataColumn

        Private columnOrderKeyInBy As Global.System.Data.DataColumn

        Private columnEmailStatus As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnDealerKeyInDate As Global.System.Data.DataColumn

        Private columnBaseCurrency As Global.System.Data.DataColumn

        Private columnSettleAmount As Global.System.Data.DataColumn

        Private columnWSYield As Global.System.Data.DataColumn

        Private columnExchgRateSF As Global.System.Data.DataColumn

        Private columnExcelBasis As Global.System.Data.DataColumn

        Private columnAltCurrency As Global.System.Data.DataColumn

        Private columnqCurrencyPair As Global.System.Data.DataColumn

        Private columnOrderYield As Global.System.Data.DataColumn

        Private columnLNPrice As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnqRepresentativeID As Global.System.Data.DataColumn

        Private columnValCode As Global.System.Data.DataColumn

        Private columnWSProfit As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnCurrentMktYield As Global.System.Data.DataColumn

        Private columnTradeDate As Global.System.Data.DataColumn

        Private columnqLnkTrnID As Global.System.Data.DataColumn

        Private columnRemarks As Global.System.Data.DataColumn

        Private columnUploaded As Global.System.Data.DataColumn

        Private columnDealerKeyInBy As Global.System.Data.DataColumn

        Private columnqLnkOrderID As Global.System.Data.DataColumn

        Private columnOrderKeyInDate As Global.System.Data.DataColumn

        Private columnAltCurUFV As Global.System.Data.DataColumn

        Private columnqInstructionID As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnYield As Global.System.Data.DataColumn

        Private columnStrikePrice As Global.System.Data.DataColumn

        Private columnValueDate As Global.System.Data.DataColumn

        Private columnPayDate As Global.System.Data.DataColumn

        Private columnqTrnCode As Global.System.Data.DataColumn

        Private columnSpotPrice As Global.System.Data.DataColumn

        Private columnTenor As Global.System.Data.DataColumn

        Private columnExpiryDate As Global.System.Data.DataColumn

        Private columnErrDesc As Global.System.Data.DataColumn

        Private columnWSSettleValue As Global.System.Data.DataColumn

        Private columnTreasuryDealer As Global.System.Data.DataColumn

        Private columnqDerType As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnUnderlyingAsset As Global.System.Data.DataColumn

        Private columnOrderWSYield As Global.System.Data.DataColumn

        Private columnSettCurrency As Global.System.Data.DataColumn

        Private columnHistoryDate As Global.System.Data.DataColumn

        Private columnPrincipalAmt As Global.System.Data.DataColumn

        Private columnfPriceMultiple As Global.System.Data.DataColumn

        Private columnOrderPrincipalAmt As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoLnkPositionTrnHst"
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
        Public Event FoLnkPositionTrnHstRowChanging As FoLnkPositionTrnHstRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnHstRowChanged As FoLnkPositionTrnHstRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnHstRowDeleting As FoLnkPositionTrnHstRowChangeEventHandler
    End Class

    Partial Public Class FoLnkPositionTrnHstRow
        Inherits Global.System.Data.DataRow

        Private tableFoLnkPositionTrnHst As FoLnkPositionTrnHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoLnkPositionTrnHst = CType(Me.Table,FoLnkPositionTrnHstDataTable)
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class FoLnkPositionTrnHstRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FoLnkPositionTrnHstRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As FoLnkPositionTrnHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As FoLnkPositionTrnHstRow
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
    Public Delegate Sub FoCurOrderTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCurOrderTrnHstRowChangeEvent)

    Partial Public Class FoCurOrderTrnHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoCurOrderTrnHstDataTable = CType(MyBase.Clone,FoCurOrderTrnHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCurOrderTrnHstDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqCurTrnID = MyBase.Columns("qCurTrnID")
            Me.columnqCurTrnCloseID = MyBase.Columns("qCurTrnCloseID")
            Me.columnqGroupID = MyBase.Columns("qGroupID")
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnFixingDate = MyBase.Columns("FixingDate")
            Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
            Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
            Me.columnBuyCur = MyBase.Columns("BuyCur")
            Me.columnSellCur = MyBase.Columns("SellCur")
            Me.columnDEV_HedgeCurr = MyBase.Columns("DEV_HedgeCurr")
            Me.columnSettledCurr = MyBase.Columns("SettledCurr")
            Me.columnDEV_FaceValue = MyBase.Columns("DEV_FaceValue")
            Me.columnBuyWSAmt = MyBase.Columns("BuyWSAmt")
            Me.columnBuyRetailAmt = MyBase.Columns("BuyRetailAmt")
            Me.columnSellWSAmt = MyBase.Columns("SellWSAmt")
            Me.columnSellRetailAmt = MyBase.Columns("SellRetailAmt")
            Me.columnExchgRateWS = MyBase.Columns("ExchgRateWS")
            Me.columnExchgRateRetail = MyBase.Columns("ExchgRateRetail")
            Me.columnOrderBuyWSAmt = MyBase.Columns("OrderBuyWSAmt")
            Me.columnOrderBuyRetailAmt = MyBase.Columns("OrderBuyRetailAmt")
            Me.columnOrderSellWSAmt = MyBase.Columns("OrderSellWSAmt")
            Me.columnOrderSellRetailAmt = MyBase.Columns("OrderSellRetailAmt")
            Me.columnOrderExchgRateWS = MyBase.Columns("OrderExchgRateWS")
            Me.columnOrderExchgRateRetail = MyBase.Columns("OrderExchgRateRetail")
            Me.columnDEV_ForwardPointBank = MyBase.Columns("DEV_ForwardPointBank")
            Me.columnDEV_ForwardPointClient = MyBase.Columns("DEV_ForwardPointClient")
            Me.columnRefPriceWS = MyBase.Columns("RefPriceWS")
            Me.columnRefPriceRetail = MyBase.Columns("RefPriceRetail")
            Me.columnWSProfit = MyBase.Columns("WSProfit")
            Me.columnLastDonePrice = MyBase.Columns("LastDonePrice")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
            Me.columnTreasuryDealer = MyBase.Columns("TreasuryDealer")
            Me.columnEmail_Status = MyBase.Columns("Email_Status")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columnValCode = MyBase.Columns("ValCode")
            Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            Me.columnOrderKeyInDate = MyBase.Columns("OrderKeyInDate")
            Me.columnOrderKeyInBy = MyBase.Columns("OrderKeyInBy")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnCloseRefPrice = MyBase.Columns("CloseRefPrice")
        End Sub
    End Class

    Partial Public Class FoCurOrderTrnHstRow
        Inherits Global.System.Data.DataRow

        Private tableFoCurOrderTrnHst As FoCurOrderTrnHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCurOrderTrnHst = CType(Me.Table,FoCurOrderTrnHstDataTable)
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class FoCurOrderTrnHstRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FoCurOrderTrnHstRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As FoCurOrderTrnHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As FoCurOrderTrnHstRow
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
    Public Delegate Sub FoLnkPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoLnkPositionTrnRowChangeEvent)

    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoLnkPositionTrnDataTable

        Private columnAltCurrency As Global.System.Data.DataColumn

        Private columnAltCurUFV As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnExpiryDate As Global.System.Data.DataColumn

        Private columnYield As Global.System.Data.DataColumn

        Private columnPrincipalAmt As Global.System.Data.DataColumn

        Private columnqTrnCode As Global.System.Data.DataColumn

        Private columnqLnkOrderID As Global.System.Data.DataColumn

        Private columnSettleAmount As Global.System.Data.DataColumn

        Private columnPayDate As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnOrderWSYield As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnqRepresentativeID As Global.System.Data.DataColumn

        Private columnOrderKeyInDate As Global.System.Data.DataColumn

        Private columnqBankAccNo As Global.System.Data.DataColumn

        Private columnTenor As Global.System.Data.DataColumn

        Private columnOrderKeyInBy As Global.System.Data.DataColumn

        Private columnErrDesc As Global.System.Data.DataColumn

        Private columnfPriceMultiple As Global.System.Data.DataColumn

        Private columnWSSettleValue As Global.System.Data.DataColumn

        Private columnTreasuryDealer As Global.System.Data.DataColumn

        Private columnOrderYield As Global.System.Data.DataColumn

        Private columnWSProfit As Global.System.Data.DataColumn

        Private columnDealerKeyInDate As Global.System.Data.DataColumn

        Private columnUnderlyingAsset As Global.System.Data.DataColumn

        Private columnWSYield As Global.System.Data.DataColumn

        Private columnRemarks As Global.System.Data.DataColumn

        Private columnExchgRateSF As Global.System.Data.DataColumn

        Private columnExcelBasis As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnqDerType As Global.System.Data.DataColumn

        Private columnSpotPrice As Global.System.Data.DataColumn

        Private columnqCurrencyPair As Global.System.Data.DataColumn

        Private columnValCode As Global.System.Data.DataColumn

        Private columnLNPrice As Global.System.Data.DataColumn

        Private columnOrderPrincipalAmt As Global.System.Data.DataColumn

        Private columnqInstructionID As Global.System.Data.DataColumn

        Private columnBaseCurrency As Global.System.Data.DataColumn

        Private columnEmailStatus As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnCurrentMktYield As Global.System.Data.DataColumn

        Private columnTradeDate As Global.System.Data.DataColumn

        Private columnqLnkTrnID As Global.System.Data.DataColumn

        Private columnValueDate As Global.System.Data.DataColumn

        Private columnUploaded As Global.System.Data.DataColumn

        Private columnDealerKeyInBy As Global.System.Data.DataColumn

        Private columnSettCurrency As Global.System.Data.DataColumn

        Private columnStrikePrice As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoLnkPositionTrn"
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
        Public ReadOnly Property AltCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AltCurUFVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltCurUFV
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
        Public ReadOnly Property ExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYield
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrincipalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalAmt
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
        Public ReadOnly Property qLnkOrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqLnkOrderID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderWSYieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderWSYield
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
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qRepresentativeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRepresentativeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderKeyInBy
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
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WSSettleValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSSettleValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TreasuryDealerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreasuryDealer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderYieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderYield
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnderlyingAssetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnderlyingAsset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WSYieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSYield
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
        Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExcelBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcelBasis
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
        Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SpotPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpotPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LNPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderPrincipalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderPrincipalAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qInstructionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInstructionID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BaseCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmailStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailStatus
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
        Public ReadOnly Property CurrentMktYieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentMktYield
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qLnkTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqLnkTrnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDate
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
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrikePrice
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnRowChanging As FoLnkPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnRowChanged As FoLnkPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnRowDeleting As FoLnkPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoLnkPositionTrnRowDeleted As FoLnkPositionTrnRowChangeEventHandler
    End Class

    Partial Public Class FoLnkPositionTrnRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AltCurUFV() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.AltCurUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltCurUFV' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.AltCurUFVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CurrentMktYield() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.CurrentMktYieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentMktYield' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.CurrentMktYieldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.DealerKeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerKeyInBy' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.DealerKeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.DealerKeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerKeyInDate' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.DealerKeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmailStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.EmailStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailStatus' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.EmailStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.ErrDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrDesc' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.ErrDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExcelBasis() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.ExcelBasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcelBasis' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.ExcelBasisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.ExchgRateSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.ExchgRateSFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.fPriceMultipleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fPriceMultiple' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.fPriceMultipleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LNPrice() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.LNPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNPrice' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.LNPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderKeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.OrderKeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderKeyInBy' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.OrderKeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderKeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.OrderKeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderKeyInDate' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.OrderKeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderPrincipalAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.OrderPrincipalAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderPrincipalAmt' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.OrderPrincipalAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderWSYield() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.OrderWSYieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderWSYield' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.OrderWSYieldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderYield() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.OrderYieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderYield' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.OrderYieldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrincipalAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.PrincipalAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalAmt' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.PrincipalAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qRepresentativeID() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.qRepresentativeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRepresentativeID' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.qRepresentativeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.RemarksColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleAmount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.SettleAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleAmount' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.SettleAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SpotPrice() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.SpotPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpotPrice' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.SpotPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StrikePrice() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.StrikePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrikePrice' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.StrikePriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.TenorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenor' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.TenorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TreasuryDealer() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.TreasuryDealerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreasuryDealer' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.TreasuryDealerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.UnderlyingAssetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnderlyingAsset' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.UnderlyingAssetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.UploadedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.UploadedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.ValCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.ValCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.WSProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSProfit' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.WSProfitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSSettleValue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.WSSettleValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSSettleValue' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.WSSettleValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSYield() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.WSYieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSYield' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.WSYieldColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Yield() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoLnkPositionTrn.YieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yield' in table 'FoLnkPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoLnkPositionTrn.YieldColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class FoLnkPositionTrnRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FoLnkPositionTrnRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As FoLnkPositionTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As FoLnkPositionTrnRow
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
    Public Delegate Sub pGetCurHedgeFWDMstListRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetCurHedgeFWDMstListRowChangeEvent)

    Partial Public Class pGetCurHedgeFWDMstListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pGetCurHedgeFWDMstListDataTable = CType(MyBase.Clone,pGetCurHedgeFWDMstListDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pGetCurHedgeFWDMstListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOffice = MyBase.Columns("Office")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnHedgeCurrency = MyBase.Columns("HedgeCurrency")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnMVSC = MyBase.Columns("MVSC")
            Me.columnMVFC = MyBase.Columns("MVFC")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnfRefPrice = MyBase.Columns("fRefPrice")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOffice = New Global.System.Data.DataColumn("Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffice)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnHedgeCurrency = New Global.System.Data.DataColumn("HedgeCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHedgeCurrency)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnMVSC = New Global.System.Data.DataColumn("MVSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVSC)
            Me.columnMVFC = New Global.System.Data.DataColumn("MVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVFC)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pGetCurHedgeFWDMstListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pGetCurHedgeFWDMstListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "pGetCurHedgeFWDMstListDataTable"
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

    Partial Public Class pGetCurHedgeFWDMstListRow
        Inherits Global.System.Data.DataRow

        Private tablepGetCurHedgeFWDMstList As pGetCurHedgeFWDMstListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetCurHedgeFWDMstList = CType(Me.Table,pGetCurHedgeFWDMstListDataTable)
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class pGetCurHedgeFWDMstListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pGetCurHedgeFWDMstListRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As pGetCurHedgeFWDMstListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As pGetCurHedgeFWDMstListRow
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
    Public Delegate Sub FoCurOrderTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCurOrderTrnRowChangeEvent)

    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCurOrderTrnDataTable

        Private columnSettleDate As Global.System.Data.DataColumn

        Private columnSellRetailAmt As Global.System.Data.DataColumn

        Private columnvaHedgeTagKey As Global.System.Data.DataColumn

        Private columnRefPriceWS As Global.System.Data.DataColumn

        Private columnDEV_FaceValue As Global.System.Data.DataColumn

        Private columnOrderKeyInBy As Global.System.Data.DataColumn

        Private columnSellCur As Global.System.Data.DataColumn

        Private columnOrderBuyRetailAmt As Global.System.Data.DataColumn

        Private columnExchgRateWS As Global.System.Data.DataColumn

        Private columnDealerKeyInBy As Global.System.Data.DataColumn

        Private columnCurrencyPair As Global.System.Data.DataColumn

        Private columnTreasuryDealer As Global.System.Data.DataColumn

        Private columnEmail_Status As Global.System.Data.DataColumn

        Private columnBuyRetailAmt As Global.System.Data.DataColumn

        Private columnqTrnCode As Global.System.Data.DataColumn

        Private columnFixingDate As Global.System.Data.DataColumn

        Private columnOrderKeyInDate As Global.System.Data.DataColumn

        Private columnErrDesc As Global.System.Data.DataColumn

        Private columnRefPriceRetail As Global.System.Data.DataColumn

        Private columnqCurTrnCloseID As Global.System.Data.DataColumn

        Private columnSettledCurr As Global.System.Data.DataColumn

        Private columnqGroupID As Global.System.Data.DataColumn

        Private columnBuyWSAmt As Global.System.Data.DataColumn

        Private columnDealerKeyInDate As Global.System.Data.DataColumn

        Private columnLastDonePrice As Global.System.Data.DataColumn

        Private columnqCurTrnID As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnOrderSellWSAmt As Global.System.Data.DataColumn

        Private columnDEV_ForwardPointBank As Global.System.Data.DataColumn

        Private columnDEV_ForwardPointClient As Global.System.Data.DataColumn

        Private columnDEV_MaturityDate As Global.System.Data.DataColumn

        Private columnqRepresentativeID As Global.System.Data.DataColumn

        Private columnExchgRateRetail As Global.System.Data.DataColumn

        Private columnUploaded As Global.System.Data.DataColumn

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnBuyCur As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnOrderSellRetailAmt As Global.System.Data.DataColumn

        Private columnCloseRefPrice As Global.System.Data.DataColumn

        Private columnOrderExchgRateRetail As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnWSProfit As Global.System.Data.DataColumn

        Private columnSellWSAmt As Global.System.Data.DataColumn

        Private columnReferenceNo As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnOrderExchgRateWS As Global.System.Data.DataColumn

        Private columnTradeDate As Global.System.Data.DataColumn

        Private columnqInstructionID As Global.System.Data.DataColumn

        Private columnValCode As Global.System.Data.DataColumn

        Private columnRemarks As Global.System.Data.DataColumn

        Private columnDEV_HedgeCurr As Global.System.Data.DataColumn

        Private columnOrderBuyWSAmt As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCurOrderTrn"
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
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SellRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellRetailAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RefPriceWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefPriceWS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEV_FaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_FaceValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SellCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellCur
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderBuyRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderBuyRetailAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchgRateWSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateWS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyPair
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TreasuryDealerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreasuryDealer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Email_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Status
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BuyRetailAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyRetailAmt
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
        Public ReadOnly Property FixingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixingDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrderKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderKeyInDate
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
        Public ReadOnly Property RefPriceRetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefPriceRetail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurTrnCloseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurTrnCloseID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettledCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettledCurr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BuyWSAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyWSAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastDonePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastDonePrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurTrnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEV_ForwardPointBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_ForwardPointBank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEV_ForwardPointClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_ForwardPointClient
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEV_MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_MaturityDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qRepresentativeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRepresentativeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchgRateRetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateRetail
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
        Public ReadOnly Property BuyCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyCur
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
        Public ReadOnly Property CloseRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseRefPrice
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
        Public ReadOnly Property WSProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReferenceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenceNo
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
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qInstructionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInstructionID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValCode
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
        Public ReadOnly Property DEV_HedgeCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEV_HedgeCurr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCurOrderTrnRow
            Get
                Return CType(Me.Rows(index),FoCurOrderTrnRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnRowChanging As FoCurOrderTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnRowChanged As FoCurOrderTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnRowDeleting As FoCurOrderTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCurOrderTrnRowDeleted As FoCurOrderTrnRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoCurOrderTrnRow(ByVal row As FoCurOrderTrnRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoCurOrderTrnDataTable = CType(MyBase.Clone,FoCurOrderTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCurOrderTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSellRetailAmt = MyBase.Columns("SellRetailAmt")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columnRefPriceWS = MyBase.Columns("RefPriceWS")
            Me.columnDEV_FaceValue = MyBase.Columns("DEV_FaceValue")
            Me.columnOrderKeyInBy = MyBase.Columns("OrderKeyInBy")
            Me.columnSellCur = MyBase.Columns("SellCur")
            Me.columnOrderBuyRetailAmt = MyBase.Columns("OrderBuyRetailAmt")
            Me.columnExchgRateWS = MyBase.Columns("ExchgRateWS")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
            Me.columnTreasuryDealer = MyBase.Columns("TreasuryDealer")
            Me.columnEmail_Status = MyBase.Columns("Email_Status")
            Me.columnBuyRetailAmt = MyBase.Columns("BuyRetailAmt")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnFixingDate = MyBase.Columns("FixingDate")
            Me.columnOrderKeyInDate = MyBase.Columns("OrderKeyInDate")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnRefPriceRetail = MyBase.Columns("RefPriceRetail")
            Me.columnqCurTrnCloseID = MyBase.Columns("qCurTrnCloseID")
            Me.columnSettledCurr = MyBase.Columns("SettledCurr")
            Me.columnqGroupID = MyBase.Columns("qGroupID")
            Me.columnBuyWSAmt = MyBase.Columns("BuyWSAmt")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnLastDonePrice = MyBase.Columns("LastDonePrice")
            Me.columnqCurTrnID = MyBase.Columns("qCurTrnID")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnOrderSellWSAmt = MyBase.Columns("OrderSellWSAmt")
            Me.columnDEV_ForwardPointBank = MyBase.Columns("DEV_ForwardPointBank")
            Me.columnDEV_ForwardPointClient = MyBase.Columns("DEV_ForwardPointClient")
            Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
            Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
            Me.columnExchgRateRetail = MyBase.Columns("ExchgRateRetail")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnBuyCur = MyBase.Columns("BuyCur")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnOrderSellRetailAmt = MyBase.Columns("OrderSellRetailAmt")
            Me.columnCloseRefPrice = MyBase.Columns("CloseRefPrice")
            Me.columnOrderExchgRateRetail = MyBase.Columns("OrderExchgRateRetail")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnWSProfit = MyBase.Columns("WSProfit")
            Me.columnSellWSAmt = MyBase.Columns("SellWSAmt")
            Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnOrderExchgRateWS = MyBase.Columns("OrderExchgRateWS")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnqInstructionID = MyBase.Columns("qInstructionID")
            Me.columnValCode = MyBase.Columns("ValCode")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnDEV_HedgeCurr = MyBase.Columns("DEV_HedgeCurr")
            Me.columnOrderBuyWSAmt = MyBase.Columns("OrderBuyWSAmt")
        End Sub
    End Class

    Partial Public Class FoCurOrderTrnRow
        Inherits Global.System.Data.DataRow

        Private tableFoCurOrderTrn As FoCurOrderTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCurOrderTrn = CType(Me.Table,FoCurOrderTrnDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyCur() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.BuyCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyCur' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.BuyCurColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyRetailAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.BuyRetailAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyRetailAmt' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.BuyRetailAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuyWSAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.BuyWSAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyWSAmt' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.BuyWSAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseRefPrice() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.CloseRefPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseRefPrice' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.CloseRefPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CurrencyPair() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.CurrencyPairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyPair' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.CurrencyPairColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DealerKeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerKeyInBy' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DealerKeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DealerKeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealerKeyInDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DealerKeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_FaceValue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DEV_FaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_FaceValue' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DEV_FaceValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_ForwardPointBank() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DEV_ForwardPointBankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_ForwardPointBank' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DEV_ForwardPointBankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_ForwardPointClient() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DEV_ForwardPointClientColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_ForwardPointClient' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DEV_ForwardPointClientColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_HedgeCurr() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DEV_HedgeCurrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_HedgeCurr' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DEV_HedgeCurrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEV_MaturityDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.DEV_MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MaturityDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.DEV_MaturityDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email_Status() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.Email_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Status' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.Email_StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.ErrDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrDesc' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.ErrDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExchgRateRetail() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.ExchgRateRetailColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateRetail' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.ExchgRateRetailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExchgRateWS() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.ExchgRateWSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateWS' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.ExchgRateWSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FixingDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.FixingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixingDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.FixingDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastDonePrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.LastDonePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastDonePrice' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.LastDonePriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderBuyRetailAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.OrderBuyRetailAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderBuyRetailAmt' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.OrderBuyRetailAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderKeyInBy() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.OrderKeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderKeyInBy' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.OrderKeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderKeyInDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.OrderKeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderKeyInDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.OrderKeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qCPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCurTrnCloseID() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qCurTrnCloseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurTrnCloseID' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qCurTrnCloseIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCurTrnID() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qCurTrnIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurTrnID' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qCurTrnIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qGroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qGroupID' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qInstructionIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qInstructionID' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qInstructionIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qProductTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qRepresentativeID() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qRepresentativeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRepresentativeID' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qRepresentativeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.qTrnCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.ReferenceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNo' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.ReferenceNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefPriceRetail() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.RefPriceRetailColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefPriceRetail' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.RefPriceRetailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefPriceWS() As Double
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.RefPriceWSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefPriceWS' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.RefPriceWSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.RemarksColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SellCur() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.SellCurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellCur' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.SellCurColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SellRetailAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.SellRetailAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellRetailAmt' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.SellRetailAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.SettleDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettledCurr() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.SettledCurrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettledCurr' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.SettledCurrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.TradeDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TreasuryDealer() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.TreasuryDealerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreasuryDealer' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.TreasuryDealerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.UploadedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.UploadedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.vaHedgeTagKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaHedgeTagKey' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.vaHedgeTagKeyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.ValCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.ValCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableFoCurOrderTrn.WSProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSProfit' in table 'FoCurOrderTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoCurOrderTrn.WSProfitColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class FoCurOrderTrnRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FoCurOrderTrnRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As FoCurOrderTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As FoCurOrderTrnRow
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

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetCurHedgeOthAssetMstListDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetCurHedgeOthAssetMstListRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetCurHedgeOthAssetMstList"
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
            Dim cln As pGetCurHedgeOthAssetMstListDataTable = CType(MyBase.Clone,pGetCurHedgeOthAssetMstListDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pGetCurHedgeOthAssetMstListDataTable()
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
            Return New pGetCurHedgeOthAssetMstListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pGetCurHedgeOthAssetMstListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "pGetCurHedgeOthAssetMstListDataTable"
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

    Partial Public Class pGetCurHedgeOthAssetMstListRow
        Inherits Global.System.Data.DataRow

        Private tablepGetCurHedgeOthAssetMstList As pGetCurHedgeOthAssetMstListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetCurHedgeOthAssetMstList = CType(Me.Table,pGetCurHedgeOthAssetMstListDataTable)
        End Sub
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spFoFWDGetCurHedgeDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of spFoFWDGetCurHedgeDataRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spFoFWDGetCurHedgeData"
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
            Dim cln As spFoFWDGetCurHedgeDataDataTable = CType(MyBase.Clone,spFoFWDGetCurHedgeDataDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spFoFWDGetCurHedgeDataDataTable()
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
            Return New spFoFWDGetCurHedgeDataRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spFoFWDGetCurHedgeDataRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "spFoFWDGetCurHedgeDataDataTable"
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

    Partial Public Class spFoFWDGetCurHedgeDataRow
        Inherits Global.System.Data.DataRow

        Private tablespFoFWDGetCurHedgeData As spFoFWDGetCurHedgeDataDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespFoFWDGetCurHedgeData = CType(Me.Table,spFoFWDGetCurHedgeDataDataTable)
        End Sub
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDevMstFundViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDevMstFundViewRow)

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnqDerType As Global.System.Data.DataColumn

        Private columnStockName As Global.System.Data.DataColumn

        Private columnqAssetClass As Global.System.Data.DataColumn

        Private columnTradeDate As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnSettleAmount As Global.System.Data.DataColumn

        Private columnExchgRateSF As Global.System.Data.DataColumn

        Private columnqKLSESector As Global.System.Data.DataColumn

        Private columnRefPriceRetail As Global.System.Data.DataColumn

        Private columnFaceValue As Global.System.Data.DataColumn

        Private columnStockCurrency As Global.System.Data.DataColumn

        Private columnSectorName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDevMstFundView"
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
            Dim cln As FoDevMstFundViewDataTable = CType(MyBase.Clone,FoDevMstFundViewDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoDevMstFundViewDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnSettleAmount = MyBase.Columns("SettleAmount")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnRefPriceRetail = MyBase.Columns("RefPriceRetail")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnSectorName = MyBase.Columns("SectorName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqDerType = New Global.System.Data.DataColumn("qDerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerType)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnSettleAmount = New Global.System.Data.DataColumn("SettleAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleAmount)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnRefPriceRetail = New Global.System.Data.DataColumn("RefPriceRetail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefPriceRetail)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorName)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoDevMstFundViewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoDevMstFundViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "FoDevMstFundViewDataTable"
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

    Partial Public Class FoDevMstFundViewRow
        Inherits Global.System.Data.DataRow

        Private tableFoDevMstFundView As FoDevMstFundViewDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDevMstFundView = CType(Me.Table,FoDevMstFundViewDataTable)
        End Sub
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetDevMstFundViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetDevMstFundViewRow)

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnqDerType As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnStockName As Global.System.Data.DataColumn

        Private columnUnitFaceValue As Global.System.Data.DataColumn

        Private columnMarketValueFC As Global.System.Data.DataColumn

        Private columnCostFC As Global.System.Data.DataColumn

        Private columnCostSC As Global.System.Data.DataColumn

        Private columnAvgCost As Global.System.Data.DataColumn

        Private columnAvgCostSC As Global.System.Data.DataColumn

        Private columnqKLSESector As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnUnGnL As Global.System.Data.DataColumn

        Private columnTTrade As Global.System.Data.DataColumn

        Private columnqAssetClass As Global.System.Data.DataColumn

        Private columnPurchaseYTM As Global.System.Data.DataColumn

        Private columnValueYTM As Global.System.Data.DataColumn

        Private columnAccruedInterest As Global.System.Data.DataColumn

        Private columnPurchaseDate As Global.System.Data.DataColumn

        Private columnRefPrice As Global.System.Data.DataColumn

        Private columnStockCurrency As Global.System.Data.DataColumn

        Private columnSectorName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetDevMstFundView"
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
            Dim cln As sp_GetDevMstFundViewDataTable = CType(MyBase.Clone,sp_GetDevMstFundViewDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetDevMstFundViewDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnAvgCost = MyBase.Columns("AvgCost")
            Me.columnAvgCostSC = MyBase.Columns("AvgCostSC")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnUnGnL = MyBase.Columns("UnGnL")
            Me.columnTTrade = MyBase.Columns("TTrade")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnRefPrice = MyBase.Columns("RefPrice")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnSectorName = MyBase.Columns("SectorName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqDerType = New Global.System.Data.DataColumn("qDerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerType)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCost)
            Me.columnAvgCostSC = New Global.System.Data.DataColumn("AvgCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCostSC)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnL)
            Me.columnTTrade = New Global.System.Data.DataColumn("TTrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTrade)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnRefPrice = New Global.System.Data.DataColumn("RefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefPrice)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorName)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetDevMstFundViewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetDevMstFundViewRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "sp_GetDevMstFundViewDataTable"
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

    Partial Public Class sp_GetDevMstFundViewRow
        Inherits Global.System.Data.DataRow

        Private tablesp_GetDevMstFundView As sp_GetDevMstFundViewDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetDevMstFundView = CType(Me.Table,sp_GetDevMstFundViewDataTable)
        End Sub
    End Class

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetCurFWDMaturityListDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetCurFWDMaturityListRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnFundName As Global.System.Data.DataColumn

        Private columnExTradeDate As Global.System.Data.DataColumn

        Private columnExMaturityDate As Global.System.Data.DataColumn

        Private columnTranPrice As Global.System.Data.DataColumn

        Private columnfTranRefPrice As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnUnitFaceValue As Global.System.Data.DataColumn

        Private columnSCNetProceed As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnqCurrencyPair As Global.System.Data.DataColumn

        Private columnHedgeCurrency As Global.System.Data.DataColumn

        Private columnSettleCurrency As Global.System.Data.DataColumn

        Private columnqMasterID As Global.System.Data.DataColumn

        Private columnRollOvrFlag As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnTradeDate As Global.System.Data.DataColumn

        Private columnRollTenor As Global.System.Data.DataColumn

        Private columnFWDRefPrice As Global.System.Data.DataColumn

        Private columnOrderAmt As Global.System.Data.DataColumn

        Private columnRemarks As Global.System.Data.DataColumn

        Private columniCalcMethod As Global.System.Data.DataColumn

        Private columnqCurTrnID As Global.System.Data.DataColumn

        Private columnUploaded As Global.System.Data.DataColumn

        Private columnFixingDate As Global.System.Data.DataColumn

        Private columnSettFlag As Global.System.Data.DataColumn

        Private columnqEventTrxID As Global.System.Data.DataColumn

        Private columnContractNote As Global.System.Data.DataColumn

        Private columnValCode As Global.System.Data.DataColumn

        Private columnReferenceNo As Global.System.Data.DataColumn

        Private columnqCountryID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetCurFWDMaturityList"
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
            Dim cln As pGetCurFWDMaturityListDataTable = CType(MyBase.Clone,pGetCurFWDMaturityListDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pGetCurFWDMaturityListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnExTradeDate = MyBase.Columns("ExTradeDate")
            Me.columnExMaturityDate = MyBase.Columns("ExMaturityDate")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            Me.columnHedgeCurrency = MyBase.Columns("HedgeCurrency")
            Me.columnSettleCurrency = MyBase.Columns("SettleCurrency")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnRollOvrFlag = MyBase.Columns("RollOvrFlag")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnRollTenor = MyBase.Columns("RollTenor")
            Me.columnFWDRefPrice = MyBase.Columns("FWDRefPrice")
            Me.columnOrderAmt = MyBase.Columns("OrderAmt")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
            Me.columnqCurTrnID = MyBase.Columns("qCurTrnID")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnFixingDate = MyBase.Columns("FixingDate")
            Me.columnSettFlag = MyBase.Columns("SettFlag")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnContractNote = MyBase.Columns("ContractNote")
            Me.columnValCode = MyBase.Columns("ValCode")
            Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnExTradeDate = New Global.System.Data.DataColumn("ExTradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExTradeDate)
            Me.columnExMaturityDate = New Global.System.Data.DataColumn("ExMaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExMaturityDate)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTranRefPrice)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            Me.columnHedgeCurrency = New Global.System.Data.DataColumn("HedgeCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHedgeCurrency)
            Me.columnSettleCurrency = New Global.System.Data.DataColumn("SettleCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurrency)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnRollOvrFlag = New Global.System.Data.DataColumn("RollOvrFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollOvrFlag)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnRollTenor = New Global.System.Data.DataColumn("RollTenor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollTenor)
            Me.columnFWDRefPrice = New Global.System.Data.DataColumn("FWDRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWDRefPrice)
            Me.columnOrderAmt = New Global.System.Data.DataColumn("OrderAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderAmt)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columniCalcMethod = New Global.System.Data.DataColumn("iCalcMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniCalcMethod)
            Me.columnqCurTrnID = New Global.System.Data.DataColumn("qCurTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurTrnID)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnFixingDate = New Global.System.Data.DataColumn("FixingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixingDate)
            Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettFlag)
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnReferenceNo = New Global.System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNo)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pGetCurFWDMaturityListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pGetCurFWDMaturityListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProDevFo = New DsProDevFo()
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
            attribute2.FixedValue = "pGetCurFWDMaturityListDataTable"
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

    Partial Public Class pGetCurFWDMaturityListRow
        Inherits Global.System.Data.DataRow

        Private tablepGetCurFWDMaturityList As pGetCurFWDMaturityListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetCurFWDMaturityList = CType(Me.Table,pGetCurFWDMaturityListDataTable)
        End Sub
    End Class

End Class

End Namespace
