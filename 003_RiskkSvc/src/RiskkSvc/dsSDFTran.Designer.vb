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
 Global.System.Xml.Serialization.XmlRootAttribute("dsSDFTran"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSDFTran
    Inherits Global.System.Data.DataSet

    Private tableTmpSecuritySdf As TmpSecuritySdfDataTable

    Private tableaaAAAAMLAsdf As aaAAAAMLAsdfDataTable

    Private tableaaDORDAVIOAddressSdf As aaDORDAVIOAddressSdfDataTable

    Private tableaaDORDAVIOAmlaControlPersonSdf As aaDORDAVIOAmlaControlPersonSdfDataTable

    Private tableaaDORDAVIOAmlaInvestmentCriteriaSdf As aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable

    Private tableaaDORDAVIOAmlaPrincipalSdf As aaDORDAVIOAmlaPrincipalSdfDataTable

    Private tableaaDORDAVIOAmlaTaggingSdf As aaDORDAVIOAmlaTaggingSdfDataTable

    Private tableaaDORDAVIOAmlaTaxPayerSdf As aaDORDAVIOAmlaTaxPayerSdfDataTable

    Private tableaaDORDAVIOFundGrpAssignSdf As aaDORDAVIOFundGrpAssignSdfDataTable

    Private tableaaDORDAVIOFundGrpSdf As aaDORDAVIOFundGrpSdfDataTable

    Private tableaaDORDAVIOFundSdf As aaDORDAVIOFundSdfDataTable

    Private tableaaDORDAVIOFundSdfLookUp As aaDORDAVIOFundSdfLookUpDataTable

    Private tableaaDORDAVIOFundTypeSdf As aaDORDAVIOFundTypeSdfDataTable

    Private tableaaDORDAVIOSecuritySdf As aaDORDAVIOSecuritySdfDataTable

    Private tableaaDORDAVIOStrategySdf As aaDORDAVIOStrategySdfDataTable

    Private tableaaDORDAVIOStrategyStockSdf As aaDORDAVIOStrategyStockSdfDataTable

    Private tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange As aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable

    Private tableaaDORDAVIOTaxPayerSdf As aaDORDAVIOTaxPayerSdfDataTable

    Private tablepaaDORDAVIOFundGrpSdfLookUp As paaDORDAVIOFundGrpSdfLookUpDataTable

    Private tablepaaDORDAVIOFundSdfList As paaDORDAVIOFundSdfListDataTable

    Private tablepaaDORDAVIOFundSdfLookUp As paaDORDAVIOFundSdfLookUpDataTable

    Private tablepaaDORDAVIOSecuritySdfLookUp As paaDORDAVIOSecuritySdfLookUpDataTable

    Private tabletbl_aaDORDAVIOFundSDFAll As tbl_aaDORDAVIOFundSDFAllDataTable

    Private tabletbl_aaDORDAVIOSecuritySDFAll As tbl_aaDORDAVIOSecuritySDFAllDataTable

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
            If (Not (ds.Tables("TmpSecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New TmpSecuritySdfDataTable(ds.Tables("TmpSecuritySdf")))
            End If
            If (Not (ds.Tables("aaAAAAMLAsdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAMLAsdfDataTable(ds.Tables("aaAAAAMLAsdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAddressSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAddressSdfDataTable(ds.Tables("aaDORDAVIOAddressSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaControlPersonSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaControlPersonSdfDataTable(ds.Tables("aaDORDAVIOAmlaControlPersonSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaInvestmentCriteriaSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable(ds.Tables("aaDORDAVIOAmlaInvestmentCriteriaSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaPrincipalSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaPrincipalSdfDataTable(ds.Tables("aaDORDAVIOAmlaPrincipalSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaTaggingSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaTaggingSdfDataTable(ds.Tables("aaDORDAVIOAmlaTaggingSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaTaxPayerSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaTaxPayerSdfDataTable(ds.Tables("aaDORDAVIOAmlaTaxPayerSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundGrpAssignSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpAssignSdfDataTable(ds.Tables("aaDORDAVIOFundGrpAssignSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundGrpSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpSdfDataTable(ds.Tables("aaDORDAVIOFundGrpSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundSdfDataTable(ds.Tables("aaDORDAVIOFundSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundSdfLookUpDataTable(ds.Tables("aaDORDAVIOFundSdfLookUp")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundTypeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundTypeSdfDataTable(ds.Tables("aaDORDAVIOFundTypeSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSecuritySdfDataTable(ds.Tables("aaDORDAVIOSecuritySdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategySdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategySdfDataTable(ds.Tables("aaDORDAVIOStrategySdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyStockSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyStockSdfDataTable(ds.Tables("aaDORDAVIOStrategyStockSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyStockSdfSelectByStrategyExchange")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable(ds.Tables("aaDORDAVIOStrategyStockSdfSelectByStrategyExchange")))
            End If
            If (Not (ds.Tables("aaDORDAVIOTaxPayerSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOTaxPayerSdfDataTable(ds.Tables("aaDORDAVIOTaxPayerSdf")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundGrpSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundGrpSdfLookUpDataTable(ds.Tables("paaDORDAVIOFundGrpSdfLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundSdfList")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundSdfListDataTable(ds.Tables("paaDORDAVIOFundSdfList")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundSdfLookUpDataTable(ds.Tables("paaDORDAVIOFundSdfLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIOSecuritySdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOSecuritySdfLookUpDataTable(ds.Tables("paaDORDAVIOSecuritySdfLookUp")))
            End If
            If (Not (ds.Tables("tbl_aaDORDAVIOFundSDFAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaDORDAVIOFundSDFAllDataTable(ds.Tables("tbl_aaDORDAVIOFundSDFAll")))
            End If
            If (Not (ds.Tables("tbl_aaDORDAVIOSecuritySDFAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaDORDAVIOSecuritySDFAllDataTable(ds.Tables("tbl_aaDORDAVIOSecuritySDFAll")))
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
    Public ReadOnly Property TmpSecuritySdf() As TmpSecuritySdfDataTable
        Get
            Return Me.tableTmpSecuritySdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaAAAAMLAsdf() As aaAAAAMLAsdfDataTable
        Get
            Return Me.tableaaAAAAMLAsdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAddressSdf() As aaDORDAVIOAddressSdfDataTable
        Get
            Return Me.tableaaDORDAVIOAddressSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaControlPersonSdf() As aaDORDAVIOAmlaControlPersonSdfDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaControlPersonSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaInvestmentCriteriaSdf() As aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaPrincipalSdf() As aaDORDAVIOAmlaPrincipalSdfDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaPrincipalSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaTaggingSdf() As aaDORDAVIOAmlaTaggingSdfDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaTaggingSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOAmlaTaxPayerSdf() As aaDORDAVIOAmlaTaxPayerSdfDataTable
        Get
            Return Me.tableaaDORDAVIOAmlaTaxPayerSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundGrpAssignSdf() As aaDORDAVIOFundGrpAssignSdfDataTable
        Get
            Return Me.tableaaDORDAVIOFundGrpAssignSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundGrpSdf() As aaDORDAVIOFundGrpSdfDataTable
        Get
            Return Me.tableaaDORDAVIOFundGrpSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundSdf() As aaDORDAVIOFundSdfDataTable
        Get
            Return Me.tableaaDORDAVIOFundSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundSdfLookUp() As aaDORDAVIOFundSdfLookUpDataTable
        Get
            Return Me.tableaaDORDAVIOFundSdfLookUp
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOFundTypeSdf() As aaDORDAVIOFundTypeSdfDataTable
        Get
            Return Me.tableaaDORDAVIOFundTypeSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOSecuritySdf() As aaDORDAVIOSecuritySdfDataTable
        Get
            Return Me.tableaaDORDAVIOSecuritySdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStrategySdf() As aaDORDAVIOStrategySdfDataTable
        Get
            Return Me.tableaaDORDAVIOStrategySdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStrategyStockSdf() As aaDORDAVIOStrategyStockSdfDataTable
        Get
            Return Me.tableaaDORDAVIOStrategyStockSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOStrategyStockSdfSelectByStrategyExchange() As aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable
        Get
            Return Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOTaxPayerSdf() As aaDORDAVIOTaxPayerSdfDataTable
        Get
            Return Me.tableaaDORDAVIOTaxPayerSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFundGrpSdfLookUp() As paaDORDAVIOFundGrpSdfLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOFundGrpSdfLookUp
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFundSdfList() As paaDORDAVIOFundSdfListDataTable
        Get
            Return Me.tablepaaDORDAVIOFundSdfList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOFundSdfLookUp() As paaDORDAVIOFundSdfLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOFundSdfLookUp
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paaDORDAVIOSecuritySdfLookUp() As paaDORDAVIOSecuritySdfLookUpDataTable
        Get
            Return Me.tablepaaDORDAVIOSecuritySdfLookUp
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_aaDORDAVIOFundSDFAll() As tbl_aaDORDAVIOFundSDFAllDataTable
        Get
            Return Me.tabletbl_aaDORDAVIOFundSDFAll
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_aaDORDAVIOSecuritySDFAll() As tbl_aaDORDAVIOSecuritySDFAllDataTable
        Get
            Return Me.tabletbl_aaDORDAVIOSecuritySDFAll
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
        Dim cln As dsSDFTran = CType(MyBase.Clone,dsSDFTran)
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
            If (Not (ds.Tables("TmpSecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New TmpSecuritySdfDataTable(ds.Tables("TmpSecuritySdf")))
            End If
            If (Not (ds.Tables("aaAAAAMLAsdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAAMLAsdfDataTable(ds.Tables("aaAAAAMLAsdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAddressSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAddressSdfDataTable(ds.Tables("aaDORDAVIOAddressSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaControlPersonSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaControlPersonSdfDataTable(ds.Tables("aaDORDAVIOAmlaControlPersonSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaInvestmentCriteriaSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable(ds.Tables("aaDORDAVIOAmlaInvestmentCriteriaSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaPrincipalSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaPrincipalSdfDataTable(ds.Tables("aaDORDAVIOAmlaPrincipalSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaTaggingSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaTaggingSdfDataTable(ds.Tables("aaDORDAVIOAmlaTaggingSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOAmlaTaxPayerSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOAmlaTaxPayerSdfDataTable(ds.Tables("aaDORDAVIOAmlaTaxPayerSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundGrpAssignSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpAssignSdfDataTable(ds.Tables("aaDORDAVIOFundGrpAssignSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundGrpSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundGrpSdfDataTable(ds.Tables("aaDORDAVIOFundGrpSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundSdfDataTable(ds.Tables("aaDORDAVIOFundSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundSdfLookUpDataTable(ds.Tables("aaDORDAVIOFundSdfLookUp")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundTypeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundTypeSdfDataTable(ds.Tables("aaDORDAVIOFundTypeSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOSecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOSecuritySdfDataTable(ds.Tables("aaDORDAVIOSecuritySdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategySdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategySdfDataTable(ds.Tables("aaDORDAVIOStrategySdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyStockSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyStockSdfDataTable(ds.Tables("aaDORDAVIOStrategyStockSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIOStrategyStockSdfSelectByStrategyExchange")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable(ds.Tables("aaDORDAVIOStrategyStockSdfSelectByStrategyExchange")))
            End If
            If (Not (ds.Tables("aaDORDAVIOTaxPayerSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOTaxPayerSdfDataTable(ds.Tables("aaDORDAVIOTaxPayerSdf")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundGrpSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundGrpSdfLookUpDataTable(ds.Tables("paaDORDAVIOFundGrpSdfLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundSdfList")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundSdfListDataTable(ds.Tables("paaDORDAVIOFundSdfList")))
            End If
            If (Not (ds.Tables("paaDORDAVIOFundSdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOFundSdfLookUpDataTable(ds.Tables("paaDORDAVIOFundSdfLookUp")))
            End If
            If (Not (ds.Tables("paaDORDAVIOSecuritySdfLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New paaDORDAVIOSecuritySdfLookUpDataTable(ds.Tables("paaDORDAVIOSecuritySdfLookUp")))
            End If
            If (Not (ds.Tables("tbl_aaDORDAVIOFundSDFAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaDORDAVIOFundSDFAllDataTable(ds.Tables("tbl_aaDORDAVIOFundSDFAll")))
            End If
            If (Not (ds.Tables("tbl_aaDORDAVIOSecuritySDFAll")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_aaDORDAVIOSecuritySDFAllDataTable(ds.Tables("tbl_aaDORDAVIOSecuritySDFAll")))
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
        Me.tableTmpSecuritySdf = CType(MyBase.Tables("TmpSecuritySdf"),TmpSecuritySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTmpSecuritySdf) Is Nothing) Then
                Me.tableTmpSecuritySdf.InitVars
            End If
        End If
        Me.tableaaAAAAMLAsdf = CType(MyBase.Tables("aaAAAAMLAsdf"),aaAAAAMLAsdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAAMLAsdf) Is Nothing) Then
                Me.tableaaAAAAMLAsdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAddressSdf = CType(MyBase.Tables("aaDORDAVIOAddressSdf"),aaDORDAVIOAddressSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAddressSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAddressSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaControlPersonSdf = CType(MyBase.Tables("aaDORDAVIOAmlaControlPersonSdf"),aaDORDAVIOAmlaControlPersonSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaControlPersonSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaControlPersonSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf = CType(MyBase.Tables("aaDORDAVIOAmlaInvestmentCriteriaSdf"),aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaPrincipalSdf = CType(MyBase.Tables("aaDORDAVIOAmlaPrincipalSdf"),aaDORDAVIOAmlaPrincipalSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaPrincipalSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaPrincipalSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaTaggingSdf = CType(MyBase.Tables("aaDORDAVIOAmlaTaggingSdf"),aaDORDAVIOAmlaTaggingSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaTaggingSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaTaggingSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOAmlaTaxPayerSdf = CType(MyBase.Tables("aaDORDAVIOAmlaTaxPayerSdf"),aaDORDAVIOAmlaTaxPayerSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOAmlaTaxPayerSdf) Is Nothing) Then
                Me.tableaaDORDAVIOAmlaTaxPayerSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundGrpAssignSdf = CType(MyBase.Tables("aaDORDAVIOFundGrpAssignSdf"),aaDORDAVIOFundGrpAssignSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundGrpAssignSdf) Is Nothing) Then
                Me.tableaaDORDAVIOFundGrpAssignSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundGrpSdf = CType(MyBase.Tables("aaDORDAVIOFundGrpSdf"),aaDORDAVIOFundGrpSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundGrpSdf) Is Nothing) Then
                Me.tableaaDORDAVIOFundGrpSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundSdf = CType(MyBase.Tables("aaDORDAVIOFundSdf"),aaDORDAVIOFundSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundSdf) Is Nothing) Then
                Me.tableaaDORDAVIOFundSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundSdfLookUp = CType(MyBase.Tables("aaDORDAVIOFundSdfLookUp"),aaDORDAVIOFundSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundSdfLookUp) Is Nothing) Then
                Me.tableaaDORDAVIOFundSdfLookUp.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundTypeSdf = CType(MyBase.Tables("aaDORDAVIOFundTypeSdf"),aaDORDAVIOFundTypeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundTypeSdf) Is Nothing) Then
                Me.tableaaDORDAVIOFundTypeSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOSecuritySdf = CType(MyBase.Tables("aaDORDAVIOSecuritySdf"),aaDORDAVIOSecuritySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOSecuritySdf) Is Nothing) Then
                Me.tableaaDORDAVIOSecuritySdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStrategySdf = CType(MyBase.Tables("aaDORDAVIOStrategySdf"),aaDORDAVIOStrategySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStrategySdf) Is Nothing) Then
                Me.tableaaDORDAVIOStrategySdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStrategyStockSdf = CType(MyBase.Tables("aaDORDAVIOStrategyStockSdf"),aaDORDAVIOStrategyStockSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStrategyStockSdf) Is Nothing) Then
                Me.tableaaDORDAVIOStrategyStockSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange = CType(MyBase.Tables("aaDORDAVIOStrategyStockSdfSelectByStrategyExchange"),aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange) Is Nothing) Then
                Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange.InitVars
            End If
        End If
        Me.tableaaDORDAVIOTaxPayerSdf = CType(MyBase.Tables("aaDORDAVIOTaxPayerSdf"),aaDORDAVIOTaxPayerSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOTaxPayerSdf) Is Nothing) Then
                Me.tableaaDORDAVIOTaxPayerSdf.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFundGrpSdfLookUp = CType(MyBase.Tables("paaDORDAVIOFundGrpSdfLookUp"),paaDORDAVIOFundGrpSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundGrpSdfLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOFundGrpSdfLookUp.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFundSdfList = CType(MyBase.Tables("paaDORDAVIOFundSdfList"),paaDORDAVIOFundSdfListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundSdfList) Is Nothing) Then
                Me.tablepaaDORDAVIOFundSdfList.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOFundSdfLookUp = CType(MyBase.Tables("paaDORDAVIOFundSdfLookUp"),paaDORDAVIOFundSdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOFundSdfLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOFundSdfLookUp.InitVars
            End If
        End If
        Me.tablepaaDORDAVIOSecuritySdfLookUp = CType(MyBase.Tables("paaDORDAVIOSecuritySdfLookUp"),paaDORDAVIOSecuritySdfLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaaDORDAVIOSecuritySdfLookUp) Is Nothing) Then
                Me.tablepaaDORDAVIOSecuritySdfLookUp.InitVars
            End If
        End If
        Me.tabletbl_aaDORDAVIOFundSDFAll = CType(MyBase.Tables("tbl_aaDORDAVIOFundSDFAll"),tbl_aaDORDAVIOFundSDFAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_aaDORDAVIOFundSDFAll) Is Nothing) Then
                Me.tabletbl_aaDORDAVIOFundSDFAll.InitVars
            End If
        End If
        Me.tabletbl_aaDORDAVIOSecuritySDFAll = CType(MyBase.Tables("tbl_aaDORDAVIOSecuritySDFAll"),tbl_aaDORDAVIOSecuritySDFAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_aaDORDAVIOSecuritySDFAll) Is Nothing) Then
                Me.tabletbl_aaDORDAVIOSecuritySDFAll.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSDFTran"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSDFTran.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTmpSecuritySdf = New TmpSecuritySdfDataTable()
        MyBase.Tables.Add(Me.tableTmpSecuritySdf)
        Me.tableaaAAAAMLAsdf = New aaAAAAMLAsdfDataTable()
        MyBase.Tables.Add(Me.tableaaAAAAMLAsdf)
        Me.tableaaDORDAVIOAddressSdf = New aaDORDAVIOAddressSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAddressSdf)
        Me.tableaaDORDAVIOAmlaControlPersonSdf = New aaDORDAVIOAmlaControlPersonSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaControlPersonSdf)
        Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf = New aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf)
        Me.tableaaDORDAVIOAmlaPrincipalSdf = New aaDORDAVIOAmlaPrincipalSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaPrincipalSdf)
        Me.tableaaDORDAVIOAmlaTaggingSdf = New aaDORDAVIOAmlaTaggingSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaTaggingSdf)
        Me.tableaaDORDAVIOAmlaTaxPayerSdf = New aaDORDAVIOAmlaTaxPayerSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOAmlaTaxPayerSdf)
        Me.tableaaDORDAVIOFundGrpAssignSdf = New aaDORDAVIOFundGrpAssignSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundGrpAssignSdf)
        Me.tableaaDORDAVIOFundGrpSdf = New aaDORDAVIOFundGrpSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundGrpSdf)
        Me.tableaaDORDAVIOFundSdf = New aaDORDAVIOFundSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundSdf)
        Me.tableaaDORDAVIOFundSdfLookUp = New aaDORDAVIOFundSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundSdfLookUp)
        Me.tableaaDORDAVIOFundTypeSdf = New aaDORDAVIOFundTypeSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundTypeSdf)
        Me.tableaaDORDAVIOSecuritySdf = New aaDORDAVIOSecuritySdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOSecuritySdf)
        Me.tableaaDORDAVIOStrategySdf = New aaDORDAVIOStrategySdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStrategySdf)
        Me.tableaaDORDAVIOStrategyStockSdf = New aaDORDAVIOStrategyStockSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStrategyStockSdf)
        Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange = New aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange)
        Me.tableaaDORDAVIOTaxPayerSdf = New aaDORDAVIOTaxPayerSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOTaxPayerSdf)
        Me.tablepaaDORDAVIOFundGrpSdfLookUp = New paaDORDAVIOFundGrpSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundGrpSdfLookUp)
        Me.tablepaaDORDAVIOFundSdfList = New paaDORDAVIOFundSdfListDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundSdfList)
        Me.tablepaaDORDAVIOFundSdfLookUp = New paaDORDAVIOFundSdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOFundSdfLookUp)
        Me.tablepaaDORDAVIOSecuritySdfLookUp = New paaDORDAVIOSecuritySdfLookUpDataTable()
        MyBase.Tables.Add(Me.tablepaaDORDAVIOSecuritySdfLookUp)
        Me.tabletbl_aaDORDAVIOFundSDFAll = New tbl_aaDORDAVIOFundSDFAllDataTable()
        MyBase.Tables.Add(Me.tabletbl_aaDORDAVIOFundSDFAll)
        Me.tabletbl_aaDORDAVIOSecuritySDFAll = New tbl_aaDORDAVIOSecuritySDFAllDataTable()
        MyBase.Tables.Add(Me.tabletbl_aaDORDAVIOSecuritySDFAll)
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
        Dim ds As dsSDFTran = New dsSDFTran()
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
    <Global.System.Serializable()>  _
    Partial Public Class TmpSecuritySdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpSecuritySdfRow)

        Private columnMATURE_DATE As Global.System.Data.DataColumn

        Private columnLOC_CRRNCY_CD As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TmpSecuritySdf"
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
        Public ReadOnly Property MATURE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATURE_DATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LOC_CRRNCY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOC_CRRNCY_CD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpSecuritySdfRow
            Get
                Return CType(Me.Rows(index),TmpSecuritySdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TmpSecuritySdfDataTable = CType(MyBase.Clone,TmpSecuritySdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpSecuritySdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMATURE_DATE = MyBase.Columns("MATURE_DATE")
            Me.columnLOC_CRRNCY_CD = MyBase.Columns("LOC_CRRNCY_CD")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMATURE_DATE = New Global.System.Data.DataColumn("MATURE_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATURE_DATE)
            Me.columnLOC_CRRNCY_CD = New Global.System.Data.DataColumn("LOC_CRRNCY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOC_CRRNCY_CD)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TmpSecuritySdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpSecuritySdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TmpSecuritySdfRow
        Inherits Global.System.Data.DataRow

        Private tableTmpSecuritySdf As TmpSecuritySdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTmpSecuritySdf = CType(Me.Table,TmpSecuritySdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsMATURE_DATENull() As Boolean
            Return Me.IsNull(Me.tableTmpSecuritySdf.MATURE_DATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LOC_CRRNCY_CD() As String
            Get
                Return CType(Me(Me.tableTmpSecuritySdf.LOC_CRRNCY_CDColumn),String)
            End Get
            Set
                Me(Me.tableTmpSecuritySdf.LOC_CRRNCY_CDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaAAAAMLAsdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaAAAAMLAsdfRow)

        Private columnCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaAAAAMLAsdf"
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
            Dim cln As aaAAAAMLAsdfDataTable = CType(MyBase.Clone,aaAAAAMLAsdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaAAAAMLAsdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaAAAAMLAsdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaAAAAMLAsdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaAAAAMLAsdfDataTable"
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
    Partial Public Class aaAAAAMLAsdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaAAAAMLAsdf As aaAAAAMLAsdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaAAAAMLAsdf = CType(Me.Table,aaAAAAMLAsdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAddressSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAddressSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnPrincipal As Global.System.Data.DataColumn

        Private columnContactPerson As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnPostCode As Global.System.Data.DataColumn

        Private columnCountry As Global.System.Data.DataColumn

        Private columnState As Global.System.Data.DataColumn

        Private columnCity As Global.System.Data.DataColumn

        Private columnMailingAddress As Global.System.Data.DataColumn

        Private columnMailingPostCode As Global.System.Data.DataColumn

        Private columnMailingCountry As Global.System.Data.DataColumn

        Private columnMailingState As Global.System.Data.DataColumn

        Private columnMailingCity As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnWebsite As Global.System.Data.DataColumn

        Private columnTel As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnIC As Global.System.Data.DataColumn

        Private columnKWSPCode As Global.System.Data.DataColumn

        Private columnHiddenName1 As Global.System.Data.DataColumn

        Private columnHiddenName2 As Global.System.Data.DataColumn

        Private columnHiddenAdd1 As Global.System.Data.DataColumn

        Private columnHiddenAdd2 As Global.System.Data.DataColumn

        Private columnHiddenAdd3 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOAddressSdf"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KWSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKWSPCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenName1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenName2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenAdd1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenAdd2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenAdd3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOAddressSdfDataTable = CType(MyBase.Clone,aaDORDAVIOAddressSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAddressSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnState = MyBase.Columns("State")
            Me.columnCity = MyBase.Columns("City")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnMailingPostCode = MyBase.Columns("MailingPostCode")
            Me.columnMailingCountry = MyBase.Columns("MailingCountry")
            Me.columnMailingState = MyBase.Columns("MailingState")
            Me.columnMailingCity = MyBase.Columns("MailingCity")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnIC = MyBase.Columns("IC")
            Me.columnKWSPCode = MyBase.Columns("KWSPCode")
            Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
            Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
            Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
            Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
            Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMailingPostCode = New Global.System.Data.DataColumn("MailingPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingPostCode)
            Me.columnMailingCountry = New Global.System.Data.DataColumn("MailingCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCountry)
            Me.columnMailingState = New Global.System.Data.DataColumn("MailingState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingState)
            Me.columnMailingCity = New Global.System.Data.DataColumn("MailingCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCity)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnIC = New Global.System.Data.DataColumn("IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIC)
            Me.columnKWSPCode = New Global.System.Data.DataColumn("KWSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKWSPCode)
            Me.columnHiddenName1 = New Global.System.Data.DataColumn("HiddenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName1)
            Me.columnHiddenName2 = New Global.System.Data.DataColumn("HiddenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName2)
            Me.columnHiddenAdd1 = New Global.System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd1)
            Me.columnHiddenAdd2 = New Global.System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd2)
            Me.columnHiddenAdd3 = New Global.System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd3)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOAddressSdfRow() As aaDORDAVIOAddressSdfRow
            Return CType(Me.NewRow,aaDORDAVIOAddressSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAddressSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAddressSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOAddressSdfDataTable"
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
    Partial Public Class aaDORDAVIOAddressSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOAddressSdf As aaDORDAVIOAddressSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAddressSdf = CType(Me.Table,aaDORDAVIOAddressSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.PrincipalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.ContactPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.PostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.CountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.StateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.CityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.MailingAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.MailingAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingPostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.MailingPostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.MailingPostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.MailingCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.MailingCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.MailingStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.MailingStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.MailingCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.MailingCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.WebsiteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.TelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.FaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.FaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IC() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.ICColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.ICColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KWSPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.KWSPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.KWSPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenName1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.HiddenName1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.HiddenName1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenName2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.HiddenName2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.HiddenName2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenAdd1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.HiddenAdd1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.HiddenAdd1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenAdd2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.HiddenAdd2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.HiddenAdd2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenAdd3() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressSdf.HiddenAdd3Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressSdf.HiddenAdd3Column) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAmlaControlPersonSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaControlPersonSdfRow)

        Private columnPrincipal As Global.System.Data.DataColumn

        Private columnControlPerson As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnSalutation As Global.System.Data.DataColumn

        Private columnSurname As Global.System.Data.DataColumn

        Private columnFirstname As Global.System.Data.DataColumn

        Private columnOthername As Global.System.Data.DataColumn

        Private columnGender As Global.System.Data.DataColumn

        Private columnMaritalStatus As Global.System.Data.DataColumn

        Private columnRace As Global.System.Data.DataColumn

        Private columnNationality As Global.System.Data.DataColumn

        Private columnDateOfBirth As Global.System.Data.DataColumn

        Private columnReligion As Global.System.Data.DataColumn

        Private columnAnnualIncome As Global.System.Data.DataColumn

        Private columnSourceOfIncome As Global.System.Data.DataColumn

        Private columnICNumber As Global.System.Data.DataColumn

        Private columnOccupation As Global.System.Data.DataColumn

        Private columnTel As Global.System.Data.DataColumn

        Private columnMobile As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnPostCode As Global.System.Data.DataColumn

        Private columnCity As Global.System.Data.DataColumn

        Private columnState As Global.System.Data.DataColumn

        Private columnCountry As Global.System.Data.DataColumn

        Private columnMailingAddress As Global.System.Data.DataColumn

        Private columnMailingPostCode As Global.System.Data.DataColumn

        Private columnMailingCity As Global.System.Data.DataColumn

        Private columnMailingState As Global.System.Data.DataColumn

        Private columnMailingCountry As Global.System.Data.DataColumn

        Private columnControlPLP As Global.System.Data.DataColumn

        Private columnControlPT As Global.System.Data.DataColumn

        Private columnControlPLA As Global.System.Data.DataColumn

        Private columnTaxDeclare As Global.System.Data.DataColumn

        Private columnRelevantLegalName As Global.System.Data.DataColumn

        Private columnDesignation As Global.System.Data.DataColumn

        Private columnDepartment As Global.System.Data.DataColumn

        Private columnRelatedName As Global.System.Data.DataColumn

        Private columnRelatedRelationship As Global.System.Data.DataColumn

        Private columnIncomeTaxNumber As Global.System.Data.DataColumn

        Private columnBirthTown As Global.System.Data.DataColumn

        Private columnBirthCountry As Global.System.Data.DataColumn

        Private columnLastKeyInBy As Global.System.Data.DataColumn

        Private columnLastKeyInDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOAmlaControlPersonSdf"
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
        Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ControlPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPerson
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
        Public ReadOnly Property SalutationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalutation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FirstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OthernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthername
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaritalStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReligionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReligion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnualIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnualIncome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SourceOfIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceOfIncome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccupation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ControlPLPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPLP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ControlPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ControlPLAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPLA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxDeclareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDeclare
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelevantLegalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelevantLegalName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelatedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelatedRelationshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedRelationship
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncomeTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeTaxNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BirthTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthTown
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BirthCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOAmlaControlPersonSdfDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaControlPersonSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAmlaControlPersonSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnControlPerson = MyBase.Columns("ControlPerson")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnSalutation = MyBase.Columns("Salutation")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnOthername = MyBase.Columns("Othername")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columnAnnualIncome = MyBase.Columns("AnnualIncome")
            Me.columnSourceOfIncome = MyBase.Columns("SourceOfIncome")
            Me.columnICNumber = MyBase.Columns("ICNumber")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnMailingPostCode = MyBase.Columns("MailingPostCode")
            Me.columnMailingCity = MyBase.Columns("MailingCity")
            Me.columnMailingState = MyBase.Columns("MailingState")
            Me.columnMailingCountry = MyBase.Columns("MailingCountry")
            Me.columnControlPLP = MyBase.Columns("ControlPLP")
            Me.columnControlPT = MyBase.Columns("ControlPT")
            Me.columnControlPLA = MyBase.Columns("ControlPLA")
            Me.columnTaxDeclare = MyBase.Columns("TaxDeclare")
            Me.columnRelevantLegalName = MyBase.Columns("RelevantLegalName")
            Me.columnDesignation = MyBase.Columns("Designation")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnRelatedName = MyBase.Columns("RelatedName")
            Me.columnRelatedRelationship = MyBase.Columns("RelatedRelationship")
            Me.columnIncomeTaxNumber = MyBase.Columns("IncomeTaxNumber")
            Me.columnBirthTown = MyBase.Columns("BirthTown")
            Me.columnBirthCountry = MyBase.Columns("BirthCountry")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnControlPerson = New Global.System.Data.DataColumn("ControlPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPerson)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOthername = New Global.System.Data.DataColumn("Othername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthername)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columnAnnualIncome = New Global.System.Data.DataColumn("AnnualIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncome)
            Me.columnSourceOfIncome = New Global.System.Data.DataColumn("SourceOfIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfIncome)
            Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMailingPostCode = New Global.System.Data.DataColumn("MailingPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingPostCode)
            Me.columnMailingCity = New Global.System.Data.DataColumn("MailingCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCity)
            Me.columnMailingState = New Global.System.Data.DataColumn("MailingState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingState)
            Me.columnMailingCountry = New Global.System.Data.DataColumn("MailingCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCountry)
            Me.columnControlPLP = New Global.System.Data.DataColumn("ControlPLP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPLP)
            Me.columnControlPT = New Global.System.Data.DataColumn("ControlPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPT)
            Me.columnControlPLA = New Global.System.Data.DataColumn("ControlPLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPLA)
            Me.columnTaxDeclare = New Global.System.Data.DataColumn("TaxDeclare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclare)
            Me.columnRelevantLegalName = New Global.System.Data.DataColumn("RelevantLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelevantLegalName)
            Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignation)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnRelatedName = New Global.System.Data.DataColumn("RelatedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedName)
            Me.columnRelatedRelationship = New Global.System.Data.DataColumn("RelatedRelationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedRelationship)
            Me.columnIncomeTaxNumber = New Global.System.Data.DataColumn("IncomeTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnBirthTown = New Global.System.Data.DataColumn("BirthTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthTown)
            Me.columnBirthCountry = New Global.System.Data.DataColumn("BirthCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCountry)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOAmlaControlPersonSdfRow() As aaDORDAVIOAmlaControlPersonSdfRow
            Return CType(Me.NewRow,aaDORDAVIOAmlaControlPersonSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAmlaControlPersonSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAmlaControlPersonSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOAmlaControlPersonSdfDataTable"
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
    Partial Public Class aaDORDAVIOAmlaControlPersonSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOAmlaControlPersonSdf As aaDORDAVIOAmlaControlPersonSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaControlPersonSdf = CType(Me.Table,aaDORDAVIOAmlaControlPersonSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.PrincipalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ControlPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.SalutationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.SalutationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Surname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.SurnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.SurnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.FirstnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Othername() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.OthernameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.OthernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.GenderColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.GenderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MaritalStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MaritalStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RaceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.NationalityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateOfBirth() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.DateOfBirthColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.DateOfBirthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Religion() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ReligionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ReligionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnualIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.AnnualIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.AnnualIncomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SourceOfIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.SourceOfIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.SourceOfIncomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ICNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Occupation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.OccupationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.OccupationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.TelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MobileColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.PostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.CityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.StateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.CountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingPostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingPostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingPostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.MailingCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ControlPLP() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPLPColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPLPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ControlPT() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPTColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ControlPLA() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPLAColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.ControlPLAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxDeclare() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.TaxDeclareColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.TaxDeclareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelevantLegalName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RelevantLegalNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RelevantLegalNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Designation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.DesignationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.DesignationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.DepartmentColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.DepartmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelatedName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RelatedNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RelatedNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelatedRelationship() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RelatedRelationshipColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.RelatedRelationshipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncomeTaxNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.IncomeTaxNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.IncomeTaxNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthTown() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.BirthTownColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.BirthTownColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.BirthCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.BirthCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.LastKeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonSdf.LastKeyInDateColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaInvestmentCriteriaSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnInvestmentMandate As Global.System.Data.DataColumn

        Private columnInvestmentAmount As Global.System.Data.DataColumn

        Private columnCashInvestment As Global.System.Data.DataColumn

        Private columnBondInvestment As Global.System.Data.DataColumn

        Private columnStockInvestment As Global.System.Data.DataColumn

        Private columnUnitTrustInvestment As Global.System.Data.DataColumn

        Private columnForeignSecInvestment As Global.System.Data.DataColumn

        Private columnEthicalFundInvestment As Global.System.Data.DataColumn

        Private columnSyariahStockInvestment As Global.System.Data.DataColumn

        Private columnIPOInvestment As Global.System.Data.DataColumn

        Private columnOthersInvestment As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOAmlaInvestmentCriteriaSdf"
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
            Dim cln As aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnInvestmentMandate = MyBase.Columns("InvestmentMandate")
            Me.columnInvestmentAmount = MyBase.Columns("InvestmentAmount")
            Me.columnCashInvestment = MyBase.Columns("CashInvestment")
            Me.columnBondInvestment = MyBase.Columns("BondInvestment")
            Me.columnStockInvestment = MyBase.Columns("StockInvestment")
            Me.columnUnitTrustInvestment = MyBase.Columns("UnitTrustInvestment")
            Me.columnForeignSecInvestment = MyBase.Columns("ForeignSecInvestment")
            Me.columnEthicalFundInvestment = MyBase.Columns("EthicalFundInvestment")
            Me.columnSyariahStockInvestment = MyBase.Columns("SyariahStockInvestment")
            Me.columnIPOInvestment = MyBase.Columns("IPOInvestment")
            Me.columnOthersInvestment = MyBase.Columns("OthersInvestment")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnInvestmentMandate = New Global.System.Data.DataColumn("InvestmentMandate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentMandate)
            Me.columnInvestmentAmount = New Global.System.Data.DataColumn("InvestmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentAmount)
            Me.columnCashInvestment = New Global.System.Data.DataColumn("CashInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashInvestment)
            Me.columnBondInvestment = New Global.System.Data.DataColumn("BondInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondInvestment)
            Me.columnStockInvestment = New Global.System.Data.DataColumn("StockInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockInvestment)
            Me.columnUnitTrustInvestment = New Global.System.Data.DataColumn("UnitTrustInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitTrustInvestment)
            Me.columnForeignSecInvestment = New Global.System.Data.DataColumn("ForeignSecInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignSecInvestment)
            Me.columnEthicalFundInvestment = New Global.System.Data.DataColumn("EthicalFundInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEthicalFundInvestment)
            Me.columnSyariahStockInvestment = New Global.System.Data.DataColumn("SyariahStockInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyariahStockInvestment)
            Me.columnIPOInvestment = New Global.System.Data.DataColumn("IPOInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPOInvestment)
            Me.columnOthersInvestment = New Global.System.Data.DataColumn("OthersInvestment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersInvestment)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAmlaInvestmentCriteriaSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAmlaInvestmentCriteriaSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable"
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
    Partial Public Class aaDORDAVIOAmlaInvestmentCriteriaSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOAmlaInvestmentCriteriaSdf As aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaInvestmentCriteriaSdf = CType(Me.Table,aaDORDAVIOAmlaInvestmentCriteriaSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAmlaPrincipalSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaPrincipalSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnPrincipal As Global.System.Data.DataColumn

        Private columnPrincipalType As Global.System.Data.DataColumn

        Private columnSalutation As Global.System.Data.DataColumn

        Private columnSurname As Global.System.Data.DataColumn

        Private columnFirstname As Global.System.Data.DataColumn

        Private columnOthername As Global.System.Data.DataColumn

        Private columnGender As Global.System.Data.DataColumn

        Private columnMaritalStatus As Global.System.Data.DataColumn

        Private columnRace As Global.System.Data.DataColumn

        Private columnNationality As Global.System.Data.DataColumn

        Private columnDateOfBirth As Global.System.Data.DataColumn

        Private columnReligion As Global.System.Data.DataColumn

        Private columnAnnualIncome As Global.System.Data.DataColumn

        Private columnSourceOfIncome As Global.System.Data.DataColumn

        Private columnICNumber As Global.System.Data.DataColumn

        Private columnOccupation As Global.System.Data.DataColumn

        Private columnTel As Global.System.Data.DataColumn

        Private columnMobile As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnPostCode As Global.System.Data.DataColumn

        Private columnCity As Global.System.Data.DataColumn

        Private columnState As Global.System.Data.DataColumn

        Private columnCountry As Global.System.Data.DataColumn

        Private columnMailingAddress As Global.System.Data.DataColumn

        Private columnMailingPostCode As Global.System.Data.DataColumn

        Private columnMailingCity As Global.System.Data.DataColumn

        Private columnMailingState As Global.System.Data.DataColumn

        Private columnMailingCountry As Global.System.Data.DataColumn

        Private columnComRegNo As Global.System.Data.DataColumn

        Private columnCorporateName As Global.System.Data.DataColumn

        Private columnEntityType As Global.System.Data.DataColumn

        Private columnNatureOfBusiness As Global.System.Data.DataColumn

        Private columnDepartment As Global.System.Data.DataColumn

        Private columnInceptionDate As Global.System.Data.DataColumn

        Private columnCorporateStatus As Global.System.Data.DataColumn

        Private columnCorporateIncomeSource As Global.System.Data.DataColumn

        Private columnIncomeTaxNumber As Global.System.Data.DataColumn

        Private columnRisk As Global.System.Data.DataColumn

        Private columnRelevantLegalName As Global.System.Data.DataColumn

        Private columnBirthTown As Global.System.Data.DataColumn

        Private columnBirthCountry As Global.System.Data.DataColumn

        Private columnEmployerName As Global.System.Data.DataColumn

        Private columnEmployerNatureOfBusiness As Global.System.Data.DataColumn

        Private columnEmployerBusinessDetails As Global.System.Data.DataColumn

        Private columnEmployerBusinessAddress As Global.System.Data.DataColumn

        Private columnEmployerPostcode As Global.System.Data.DataColumn

        Private columnEmployerCountry As Global.System.Data.DataColumn

        Private columnEmployerState As Global.System.Data.DataColumn

        Private columnEmployerCity As Global.System.Data.DataColumn

        Private columnEmployerDesignation As Global.System.Data.DataColumn

        Private columnEmployerYearEmployed As Global.System.Data.DataColumn

        Private columnEmployerContact As Global.System.Data.DataColumn

        Private columnEmployerFax As Global.System.Data.DataColumn

        Private columnTaxDeclare As Global.System.Data.DataColumn

        Private columnEstimatedNetWorth As Global.System.Data.DataColumn

        Private columnAuthorizationToSign As Global.System.Data.DataColumn

        Private columnRelatedName As Global.System.Data.DataColumn

        Private columnRelatedRelationship As Global.System.Data.DataColumn

        Private columnRank As Global.System.Data.DataColumn

        Private columnContactPerson1 As Global.System.Data.DataColumn

        Private columnDesignationCP1 As Global.System.Data.DataColumn

        Private columnContactPerson2 As Global.System.Data.DataColumn

        Private columnDesignationCP2 As Global.System.Data.DataColumn

        Private columnCorporateTel As Global.System.Data.DataColumn

        Private columnCorporateEmail As Global.System.Data.DataColumn

        Private columnLastKeyInBy As Global.System.Data.DataColumn

        Private columnLastKeyInDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOAmlaPrincipalSdf"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrincipalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SalutationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalutation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FirstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OthernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthername
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaritalStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReligionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReligion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnualIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnualIncome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SourceOfIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceOfIncome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ICNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccupation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailingCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ComRegNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRegNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CorporateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EntityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NatureOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatureOfBusiness
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InceptionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInceptionDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CorporateStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CorporateIncomeSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateIncomeSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncomeTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeTaxNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RiskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRisk
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelevantLegalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelevantLegalName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BirthTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthTown
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BirthCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerNatureOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerNatureOfBusiness
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessDetails
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerPostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerPostcode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerDesignation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerYearEmployedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerYearEmployed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerContact
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmployerFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxDeclareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDeclare
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EstimatedNetWorthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedNetWorth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AuthorizationToSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorizationToSign
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelatedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RelatedRelationshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatedRelationship
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContactPerson1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesignationCP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignationCP1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContactPerson2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesignationCP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignationCP2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CorporateTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CorporateEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAmlaPrincipalSdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOAmlaPrincipalSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOAmlaPrincipalSdfDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaPrincipalSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAmlaPrincipalSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnPrincipalType = MyBase.Columns("PrincipalType")
            Me.columnSalutation = MyBase.Columns("Salutation")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnOthername = MyBase.Columns("Othername")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columnAnnualIncome = MyBase.Columns("AnnualIncome")
            Me.columnSourceOfIncome = MyBase.Columns("SourceOfIncome")
            Me.columnICNumber = MyBase.Columns("ICNumber")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnMailingPostCode = MyBase.Columns("MailingPostCode")
            Me.columnMailingCity = MyBase.Columns("MailingCity")
            Me.columnMailingState = MyBase.Columns("MailingState")
            Me.columnMailingCountry = MyBase.Columns("MailingCountry")
            Me.columnComRegNo = MyBase.Columns("ComRegNo")
            Me.columnCorporateName = MyBase.Columns("CorporateName")
            Me.columnEntityType = MyBase.Columns("EntityType")
            Me.columnNatureOfBusiness = MyBase.Columns("NatureOfBusiness")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnInceptionDate = MyBase.Columns("InceptionDate")
            Me.columnCorporateStatus = MyBase.Columns("CorporateStatus")
            Me.columnCorporateIncomeSource = MyBase.Columns("CorporateIncomeSource")
            Me.columnIncomeTaxNumber = MyBase.Columns("IncomeTaxNumber")
            Me.columnRisk = MyBase.Columns("Risk")
            Me.columnRelevantLegalName = MyBase.Columns("RelevantLegalName")
            Me.columnBirthTown = MyBase.Columns("BirthTown")
            Me.columnBirthCountry = MyBase.Columns("BirthCountry")
            Me.columnEmployerName = MyBase.Columns("EmployerName")
            Me.columnEmployerNatureOfBusiness = MyBase.Columns("EmployerNatureOfBusiness")
            Me.columnEmployerBusinessDetails = MyBase.Columns("EmployerBusinessDetails")
            Me.columnEmployerBusinessAddress = MyBase.Columns("EmployerBusinessAddress")
            Me.columnEmployerPostcode = MyBase.Columns("EmployerPostcode")
            Me.columnEmployerCountry = MyBase.Columns("EmployerCountry")
            Me.columnEmployerState = MyBase.Columns("EmployerState")
            Me.columnEmployerCity = MyBase.Columns("EmployerCity")
            Me.columnEmployerDesignation = MyBase.Columns("EmployerDesignation")
            Me.columnEmployerYearEmployed = MyBase.Columns("EmployerYearEmployed")
            Me.columnEmployerContact = MyBase.Columns("EmployerContact")
            Me.columnEmployerFax = MyBase.Columns("EmployerFax")
            Me.columnTaxDeclare = MyBase.Columns("TaxDeclare")
            Me.columnEstimatedNetWorth = MyBase.Columns("EstimatedNetWorth")
            Me.columnAuthorizationToSign = MyBase.Columns("AuthorizationToSign")
            Me.columnRelatedName = MyBase.Columns("RelatedName")
            Me.columnRelatedRelationship = MyBase.Columns("RelatedRelationship")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnContactPerson1 = MyBase.Columns("ContactPerson1")
            Me.columnDesignationCP1 = MyBase.Columns("DesignationCP1")
            Me.columnContactPerson2 = MyBase.Columns("ContactPerson2")
            Me.columnDesignationCP2 = MyBase.Columns("DesignationCP2")
            Me.columnCorporateTel = MyBase.Columns("CorporateTel")
            Me.columnCorporateEmail = MyBase.Columns("CorporateEmail")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnPrincipalType = New Global.System.Data.DataColumn("PrincipalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalType)
            Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalutation)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnOthername = New Global.System.Data.DataColumn("Othername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthername)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columnAnnualIncome = New Global.System.Data.DataColumn("AnnualIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncome)
            Me.columnSourceOfIncome = New Global.System.Data.DataColumn("SourceOfIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceOfIncome)
            Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNumber)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMailingPostCode = New Global.System.Data.DataColumn("MailingPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingPostCode)
            Me.columnMailingCity = New Global.System.Data.DataColumn("MailingCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCity)
            Me.columnMailingState = New Global.System.Data.DataColumn("MailingState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingState)
            Me.columnMailingCountry = New Global.System.Data.DataColumn("MailingCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCountry)
            Me.columnComRegNo = New Global.System.Data.DataColumn("ComRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRegNo)
            Me.columnCorporateName = New Global.System.Data.DataColumn("CorporateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateName)
            Me.columnEntityType = New Global.System.Data.DataColumn("EntityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityType)
            Me.columnNatureOfBusiness = New Global.System.Data.DataColumn("NatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOfBusiness)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnInceptionDate = New Global.System.Data.DataColumn("InceptionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInceptionDate)
            Me.columnCorporateStatus = New Global.System.Data.DataColumn("CorporateStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateStatus)
            Me.columnCorporateIncomeSource = New Global.System.Data.DataColumn("CorporateIncomeSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateIncomeSource)
            Me.columnIncomeTaxNumber = New Global.System.Data.DataColumn("IncomeTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxNumber)
            Me.columnRisk = New Global.System.Data.DataColumn("Risk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRisk)
            Me.columnRelevantLegalName = New Global.System.Data.DataColumn("RelevantLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelevantLegalName)
            Me.columnBirthTown = New Global.System.Data.DataColumn("BirthTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthTown)
            Me.columnBirthCountry = New Global.System.Data.DataColumn("BirthCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCountry)
            Me.columnEmployerName = New Global.System.Data.DataColumn("EmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerName)
            Me.columnEmployerNatureOfBusiness = New Global.System.Data.DataColumn("EmployerNatureOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerNatureOfBusiness)
            Me.columnEmployerBusinessDetails = New Global.System.Data.DataColumn("EmployerBusinessDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerBusinessDetails)
            Me.columnEmployerBusinessAddress = New Global.System.Data.DataColumn("EmployerBusinessAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerBusinessAddress)
            Me.columnEmployerPostcode = New Global.System.Data.DataColumn("EmployerPostcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerPostcode)
            Me.columnEmployerCountry = New Global.System.Data.DataColumn("EmployerCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCountry)
            Me.columnEmployerState = New Global.System.Data.DataColumn("EmployerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerState)
            Me.columnEmployerCity = New Global.System.Data.DataColumn("EmployerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCity)
            Me.columnEmployerDesignation = New Global.System.Data.DataColumn("EmployerDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerDesignation)
            Me.columnEmployerYearEmployed = New Global.System.Data.DataColumn("EmployerYearEmployed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerYearEmployed)
            Me.columnEmployerContact = New Global.System.Data.DataColumn("EmployerContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerContact)
            Me.columnEmployerFax = New Global.System.Data.DataColumn("EmployerFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerFax)
            Me.columnTaxDeclare = New Global.System.Data.DataColumn("TaxDeclare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxDeclare)
            Me.columnEstimatedNetWorth = New Global.System.Data.DataColumn("EstimatedNetWorth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedNetWorth)
            Me.columnAuthorizationToSign = New Global.System.Data.DataColumn("AuthorizationToSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizationToSign)
            Me.columnRelatedName = New Global.System.Data.DataColumn("RelatedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedName)
            Me.columnRelatedRelationship = New Global.System.Data.DataColumn("RelatedRelationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatedRelationship)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnContactPerson1 = New Global.System.Data.DataColumn("ContactPerson1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson1)
            Me.columnDesignationCP1 = New Global.System.Data.DataColumn("DesignationCP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignationCP1)
            Me.columnContactPerson2 = New Global.System.Data.DataColumn("ContactPerson2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson2)
            Me.columnDesignationCP2 = New Global.System.Data.DataColumn("DesignationCP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignationCP2)
            Me.columnCorporateTel = New Global.System.Data.DataColumn("CorporateTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateTel)
            Me.columnCorporateEmail = New Global.System.Data.DataColumn("CorporateEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorporateEmail)
            Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInBy)
            Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastKeyInDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOAmlaPrincipalSdfRow() As aaDORDAVIOAmlaPrincipalSdfRow
            Return CType(Me.NewRow,aaDORDAVIOAmlaPrincipalSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAmlaPrincipalSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAmlaPrincipalSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOAmlaPrincipalSdfDataTable"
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
    Partial Public Class aaDORDAVIOAmlaPrincipalSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOAmlaPrincipalSdf As aaDORDAVIOAmlaPrincipalSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaPrincipalSdf = CType(Me.Table,aaDORDAVIOAmlaPrincipalSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.PrincipalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrincipalType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.PrincipalTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.PrincipalTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.SalutationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.SalutationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Surname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.SurnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.SurnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.FirstnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Othername() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.OthernameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.OthernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.GenderColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.GenderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MaritalStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MaritalStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RaceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RaceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.NationalityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateOfBirth() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DateOfBirthColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DateOfBirthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Religion() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ReligionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ReligionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnualIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.AnnualIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.AnnualIncomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SourceOfIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.SourceOfIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.SourceOfIncomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ICNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Occupation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.OccupationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.OccupationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.TelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MobileColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.PostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.StateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingPostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingPostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingPostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailingCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.MailingCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComRegNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ComRegNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ComRegNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CorporateName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EntityType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EntityTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EntityTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NatureOfBusiness() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.NatureOfBusinessColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.NatureOfBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Department() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DepartmentColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DepartmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InceptionDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.InceptionDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.InceptionDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CorporateStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CorporateIncomeSource() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateIncomeSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateIncomeSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncomeTaxNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.IncomeTaxNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.IncomeTaxNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Risk() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RiskColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RiskColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelevantLegalName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RelevantLegalNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RelevantLegalNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthTown() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.BirthTownColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.BirthTownColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BirthCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.BirthCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.BirthCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerNatureOfBusiness() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerNatureOfBusinessColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerNatureOfBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerBusinessDetails() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerBusinessDetailsColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerBusinessDetailsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerBusinessAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerBusinessAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerBusinessAddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerPostcode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerPostcodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerPostcodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerDesignation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerDesignationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerDesignationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerYearEmployed() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerYearEmployedColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerYearEmployedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerContact() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerContactColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerContactColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmployerFax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerFaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EmployerFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaxDeclare() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.TaxDeclareColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.TaxDeclareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstimatedNetWorth() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EstimatedNetWorthColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.EstimatedNetWorthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AuthorizationToSign() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.AuthorizationToSignColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.AuthorizationToSignColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelatedName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RelatedNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RelatedNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RelatedRelationship() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RelatedRelationshipColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RelatedRelationshipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RankColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.RankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContactPerson1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ContactPerson1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ContactPerson1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DesignationCP1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DesignationCP1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DesignationCP1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContactPerson2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ContactPerson2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.ContactPerson2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DesignationCP2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DesignationCP2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.DesignationCP2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CorporateTel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateTelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateTelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CorporateEmail() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateEmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.CorporateEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.LastKeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaPrincipalSdf.LastKeyInDateColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAmlaTaggingSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaTaggingSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnPrincipal As Global.System.Data.DataColumn

        Private columnControlPerson As Global.System.Data.DataColumn

        Private columnRank As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOAmlaTaggingSdf"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ControlPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPerson
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOAmlaTaggingSdfDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaTaggingSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAmlaTaggingSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnControlPerson = MyBase.Columns("ControlPerson")
            Me.columnRank = MyBase.Columns("Rank")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnControlPerson = New Global.System.Data.DataColumn("ControlPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPerson)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOAmlaTaggingSdfRow() As aaDORDAVIOAmlaTaggingSdfRow
            Return CType(Me.NewRow,aaDORDAVIOAmlaTaggingSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAmlaTaggingSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAmlaTaggingSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOAmlaTaggingSdfDataTable"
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
    Partial Public Class aaDORDAVIOAmlaTaggingSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOAmlaTaggingSdf As aaDORDAVIOAmlaTaggingSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaTaggingSdf = CType(Me.Table,aaDORDAVIOAmlaTaggingSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingSdf.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingSdf.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingSdf.PrincipalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ControlPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingSdf.ControlPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingSdf.ControlPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingSdf.RankColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingSdf.RankColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAmlaTaxPayerSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaTaxPayerSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnPrincipal As Global.System.Data.DataColumn

        Private columnControlPerson As Global.System.Data.DataColumn

        Private columnqCountryID As Global.System.Data.DataColumn

        Private columnTIN As Global.System.Data.DataColumn

        Private columnReason As Global.System.Data.DataColumn

        Private columnReasonDetails As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOAmlaTaxPayerSdf"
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
            Dim cln As aaDORDAVIOAmlaTaxPayerSdfDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaTaxPayerSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAmlaTaxPayerSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnControlPerson = MyBase.Columns("ControlPerson")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnReasonDetails = MyBase.Columns("ReasonDetails")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnControlPerson = New Global.System.Data.DataColumn("ControlPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPerson)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnReasonDetails = New Global.System.Data.DataColumn("ReasonDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReasonDetails)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOAmlaTaxPayerSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAmlaTaxPayerSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOAmlaTaxPayerSdfDataTable"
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
    Partial Public Class aaDORDAVIOAmlaTaxPayerSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOAmlaTaxPayerSdf As aaDORDAVIOAmlaTaxPayerSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaTaxPayerSdf = CType(Me.Table,aaDORDAVIOAmlaTaxPayerSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFundGrpAssignSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundGrpAssignSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqFundGrpCode As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundGrpAssignSdf"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOFundGrpAssignSdfDataTable = CType(MyBase.Clone,aaDORDAVIOFundGrpAssignSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundGrpAssignSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOFundGrpAssignSdfRow() As aaDORDAVIOFundGrpAssignSdfRow
            Return CType(Me.NewRow,aaDORDAVIOFundGrpAssignSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundGrpAssignSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundGrpAssignSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOFundGrpAssignSdfDataTable"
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
    Partial Public Class aaDORDAVIOFundGrpAssignSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOFundGrpAssignSdf As aaDORDAVIOFundGrpAssignSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundGrpAssignSdf = CType(Me.Table,aaDORDAVIOFundGrpAssignSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundGrpAssignSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundGrpAssignSdf.qFundCodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFundGrpSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundGrpSdfRow)

        Private columnqFundGrpCode As Global.System.Data.DataColumn

        Private columnFundGrpName As Global.System.Data.DataColumn

        Private columnFundGrpPrefix As Global.System.Data.DataColumn

        Private columnFundGrpPrefixMap As Global.System.Data.DataColumn

        Private columnFundGrpType As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundGrpSdf"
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
            Dim cln As aaDORDAVIOFundGrpSdfDataTable = CType(MyBase.Clone,aaDORDAVIOFundGrpSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundGrpSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnFundGrpName = MyBase.Columns("FundGrpName")
            Me.columnFundGrpPrefix = MyBase.Columns("FundGrpPrefix")
            Me.columnFundGrpPrefixMap = MyBase.Columns("FundGrpPrefixMap")
            Me.columnFundGrpType = MyBase.Columns("FundGrpType")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnFundGrpName = New Global.System.Data.DataColumn("FundGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpName)
            Me.columnFundGrpPrefix = New Global.System.Data.DataColumn("FundGrpPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpPrefix)
            Me.columnFundGrpPrefixMap = New Global.System.Data.DataColumn("FundGrpPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpPrefixMap)
            Me.columnFundGrpType = New Global.System.Data.DataColumn("FundGrpType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpType)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundGrpSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundGrpSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOFundGrpSdfDataTable"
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
    Partial Public Class aaDORDAVIOFundGrpSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOFundGrpSdf As aaDORDAVIOFundGrpSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundGrpSdf = CType(Me.Table,aaDORDAVIOFundGrpSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFundSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundSdfRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnFundPrefix As Global.System.Data.DataColumn

        Private columnFundPrefixMap As Global.System.Data.DataColumn

        Private columnFundName As Global.System.Data.DataColumn

        Private columnFundDesc As Global.System.Data.DataColumn

        Private columnBNDSource As Global.System.Data.DataColumn

        Private columnEQTSource As Global.System.Data.DataColumn

        Private columnDEVSource As Global.System.Data.DataColumn

        Private columnFXSource As Global.System.Data.DataColumn

        Private columnFundCurrency As Global.System.Data.DataColumn

        Private columnPaymentEntityLoc As Global.System.Data.DataColumn

        Private columnPaymentEntityFor As Global.System.Data.DataColumn

        Private columnForeignLiquidityCurr As Global.System.Data.DataColumn

        Private columnqManagerCode As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnADI As Global.System.Data.DataColumn

        Private columnADINo As Global.System.Data.DataColumn

        Private columnEqtMonitorFlag As Global.System.Data.DataColumn

        Private columnBndMonitorFlag As Global.System.Data.DataColumn

        Private columnFundPaidUpCapital As Global.System.Data.DataColumn

        Private columnMgsFlag As Global.System.Data.DataColumn

        Private columnqCDSAcc As Global.System.Data.DataColumn

        Private columnFinanceYrStart As Global.System.Data.DataColumn

        Private columnFinanceYrEnd As Global.System.Data.DataColumn

        Private columnNomFinanceYrEnd As Global.System.Data.DataColumn

        Private columnInactiveDate As Global.System.Data.DataColumn

        Private columnPlaceFlag As Global.System.Data.DataColumn

        Private columnqCshCPGroup As Global.System.Data.DataColumn

        Private columnMaxTenor As Global.System.Data.DataColumn

        Private columnSMFIslamic As Global.System.Data.DataColumn

        Private columnLimitGrp As Global.System.Data.DataColumn

        Private columnPrintPageFlag As Global.System.Data.DataColumn

        Private column7DLimit As Global.System.Data.DataColumn

        Private column31DLimit As Global.System.Data.DataColumn

        Private columnCreditLimit As Global.System.Data.DataColumn

        Private columnqFundType As Global.System.Data.DataColumn

        Private columnBndInLimit As Global.System.Data.DataColumn

        Private columnInactive As Global.System.Data.DataColumn

        Private columnqCompanyID As Global.System.Data.DataColumn

        Private columnFundSortIndex As Global.System.Data.DataColumn

        Private columnSpecialValuation As Global.System.Data.DataColumn

        Private columnManagementFee As Global.System.Data.DataColumn

        Private columnTrusteeFee As Global.System.Data.DataColumn

        Private columnForeignFlag As Global.System.Data.DataColumn

        Private columnUTFlag As Global.System.Data.DataColumn

        Private columnFG1 As Global.System.Data.DataColumn

        Private columnFG2 As Global.System.Data.DataColumn

        Private columnContactPerson As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnqCity As Global.System.Data.DataColumn

        Private columnPostCode As Global.System.Data.DataColumn

        Private columnqState As Global.System.Data.DataColumn

        Private columnqCountry As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnWebsite As Global.System.Data.DataColumn

        Private columnTel As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnIC As Global.System.Data.DataColumn

        Private columnKWSPCode As Global.System.Data.DataColumn

        Private columnqIndexBenchmark As Global.System.Data.DataColumn

        Private columnqIndexBenchmarkPlus As Global.System.Data.DataColumn

        Private columnStampDutyFlag As Global.System.Data.DataColumn

        Private columnIslamic As Global.System.Data.DataColumn

        Private columnValuationMethod As Global.System.Data.DataColumn

        Private columnFWDValuMethod As Global.System.Data.DataColumn

        Private columnFundCycle As Global.System.Data.DataColumn

        Private columnqModalCode As Global.System.Data.DataColumn

        Private columnBondProcess As Global.System.Data.DataColumn

        Private columnBondTrnMethod As Global.System.Data.DataColumn

        Private columnEQTProcess As Global.System.Data.DataColumn

        Private columnExtBnkAcc As Global.System.Data.DataColumn

        Private columnPayMgtFeeFlag As Global.System.Data.DataColumn

        Private columnPayOthFeeFlag As Global.System.Data.DataColumn

        Private columnHiddenName1 As Global.System.Data.DataColumn

        Private columnHiddenName2 As Global.System.Data.DataColumn

        Private columnHiddenAdd1 As Global.System.Data.DataColumn

        Private columnHiddenAdd2 As Global.System.Data.DataColumn

        Private columnHiddenAdd3 As Global.System.Data.DataColumn

        Private columnUPCapSettLeg As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnExpFlag As Global.System.Data.DataColumn

        Private columnGSTExpFlag As Global.System.Data.DataColumn

        Private columnMonitorFlag As Global.System.Data.DataColumn

        Private columnRollEOYFlag As Global.System.Data.DataColumn

        Private columnSkipLimitCheck As Global.System.Data.DataColumn

        Private columnFundCountryID As Global.System.Data.DataColumn

        Private columnMaxPriceRise As Global.System.Data.DataColumn

        Private columnMaxPriceFall As Global.System.Data.DataColumn

        Private columnEndInitOffPeriod As Global.System.Data.DataColumn

        Private columnInitOffPrice As Global.System.Data.DataColumn

        Private columnqStrategyCode As Global.System.Data.DataColumn

        Private columnSkipAmortAccre As Global.System.Data.DataColumn

        Private columnIncPurificationFlag As Global.System.Data.DataColumn

        Private columnUPMultiClassType As Global.System.Data.DataColumn

        Private columnRiskFactor As Global.System.Data.DataColumn

        Private columnShadowFlag As Global.System.Data.DataColumn

        Private columnMirrorMstFund As Global.System.Data.DataColumn

        Private columnExchangeGnLFlag As Global.System.Data.DataColumn

        Private columnqInvType As Global.System.Data.DataColumn

        Private columnqCshInvType As Global.System.Data.DataColumn

        Private columnqBndInvType As Global.System.Data.DataColumn

        Private columnqEqtInvType As Global.System.Data.DataColumn

        Private columnEOYRolloverGraceMth As Global.System.Data.DataColumn

        Private columnCshAccruedValuation As Global.System.Data.DataColumn

        Private columnPricingCurrency As Global.System.Data.DataColumn

        Private columnAmortMethod As Global.System.Data.DataColumn

        Private columnAgentCode As Global.System.Data.DataColumn

        Private columnLastMailDate As Global.System.Data.DataColumn

        Private columnMailFlag As Global.System.Data.DataColumn

        Private columnWithdrawalFlag As Global.System.Data.DataColumn

        Private columnPerfFeeFreq As Global.System.Data.DataColumn

        Private columnPerfFeeRate As Global.System.Data.DataColumn

        Private columnBaseFundCode As Global.System.Data.DataColumn

        Private columnBndAccIntCalc As Global.System.Data.DataColumn

        Private columnCPAccIntCalc As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundSdf"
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundPrefixMapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPrefixMap
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BNDSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBNDSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EQTSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQTSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DEVSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEVSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentEntityLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntityLoc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentEntityForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntityFor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ForeignLiquidityCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignLiquidityCurr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqManagerCode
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
        Public ReadOnly Property ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ADINoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADINo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EqtMonitorFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEqtMonitorFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BndMonitorFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndMonitorFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundPaidUpCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPaidUpCapital
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MgsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgsFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FinanceYrStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinanceYrStart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FinanceYrEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinanceYrEnd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomFinanceYrEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomFinanceYrEnd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InactiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactiveDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCshCPGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshCPGroup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaxTenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxTenor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SMFIslamicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMFIslamic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LimitGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitGrp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrintPageFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintPageFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _7DLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7DLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _31DLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column31DLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BndInLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndInLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundSortIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundSortIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SpecialValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialValuation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ManagementFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagementFee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ForeignFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFG1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFG2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KWSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKWSPCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIndexBenchmarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIndexBenchmark
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIndexBenchmarkPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIndexBenchmarkPlus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StampDutyFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDutyFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IslamicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValuationMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuationMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FWDValuMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWDValuMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCycle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qModalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqModalCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BondProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondProcess
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BondTrnMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondTrnMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EQTProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQTProcess
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExtBnkAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtBnkAcc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayMgtFeeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayMgtFeeFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayOthFeeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayOthFeeFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenName1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenName2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenAdd1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenAdd2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HiddenAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiddenAdd3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPCapSettLegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPCapSettLeg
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
        Public ReadOnly Property ExpFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GSTExpFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTExpFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MonitorFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitorFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RollEOYFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollEOYFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SkipLimitCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipLimitCheck
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCountryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaxPriceRiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxPriceRise
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaxPriceFallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxPriceFall
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EndInitOffPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndInitOffPeriod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InitOffPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitOffPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStrategyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStrategyCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SkipAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipAmortAccre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncPurificationFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncPurificationFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPMultiClassTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPMultiClassType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RiskFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskFactor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ShadowFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShadowFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MirrorMstFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMirrorMstFund
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExchangeGnLFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchangeGnLFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBndInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndInvType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEqtInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtInvType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EOYRolloverGraceMthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOYRolloverGraceMth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CshAccruedValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshAccruedValuation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PricingCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPricingCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmortMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastMailDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMailDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MailFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WithdrawalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawalFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PerfFeeFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeFreq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfFeeRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BaseFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundSdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOFundSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOFundSdfDataTable = CType(MyBase.Clone,aaDORDAVIOFundSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnBNDSource = MyBase.Columns("BNDSource")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnDEVSource = MyBase.Columns("DEVSource")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
            Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnADI = MyBase.Columns("ADI")
            Me.columnADINo = MyBase.Columns("ADINo")
            Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
            Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
            Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
            Me.columnMgsFlag = MyBase.Columns("MgsFlag")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
            Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
            Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
            Me.columnInactiveDate = MyBase.Columns("InactiveDate")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
            Me.columnMaxTenor = MyBase.Columns("MaxTenor")
            Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
            Me.columnLimitGrp = MyBase.Columns("LimitGrp")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            Me.column7DLimit = MyBase.Columns("7DLimit")
            Me.column31DLimit = MyBase.Columns("31DLimit")
            Me.columnCreditLimit = MyBase.Columns("CreditLimit")
            Me.columnqFundType = MyBase.Columns("qFundType")
            Me.columnBndInLimit = MyBase.Columns("BndInLimit")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnManagementFee = MyBase.Columns("ManagementFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnFG2 = MyBase.Columns("FG2")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnIC = MyBase.Columns("IC")
            Me.columnKWSPCode = MyBase.Columns("KWSPCode")
            Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
            Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
            Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
            Me.columnFWDValuMethod = MyBase.Columns("FWDValuMethod")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqModalCode = MyBase.Columns("qModalCode")
            Me.columnBondProcess = MyBase.Columns("BondProcess")
            Me.columnBondTrnMethod = MyBase.Columns("BondTrnMethod")
            Me.columnEQTProcess = MyBase.Columns("EQTProcess")
            Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
            Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
            Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
            Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
            Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
            Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
            Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
            Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
            Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnExpFlag = MyBase.Columns("ExpFlag")
            Me.columnGSTExpFlag = MyBase.Columns("GSTExpFlag")
            Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
            Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
            Me.columnSkipLimitCheck = MyBase.Columns("SkipLimitCheck")
            Me.columnFundCountryID = MyBase.Columns("FundCountryID")
            Me.columnMaxPriceRise = MyBase.Columns("MaxPriceRise")
            Me.columnMaxPriceFall = MyBase.Columns("MaxPriceFall")
            Me.columnEndInitOffPeriod = MyBase.Columns("EndInitOffPeriod")
            Me.columnInitOffPrice = MyBase.Columns("InitOffPrice")
            Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
            Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
            Me.columnIncPurificationFlag = MyBase.Columns("IncPurificationFlag")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            Me.columnRiskFactor = MyBase.Columns("RiskFactor")
            Me.columnShadowFlag = MyBase.Columns("ShadowFlag")
            Me.columnMirrorMstFund = MyBase.Columns("MirrorMstFund")
            Me.columnExchangeGnLFlag = MyBase.Columns("ExchangeGnLFlag")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnqCshInvType = MyBase.Columns("qCshInvType")
            Me.columnqBndInvType = MyBase.Columns("qBndInvType")
            Me.columnqEqtInvType = MyBase.Columns("qEqtInvType")
            Me.columnEOYRolloverGraceMth = MyBase.Columns("EOYRolloverGraceMth")
            Me.columnCshAccruedValuation = MyBase.Columns("CshAccruedValuation")
            Me.columnPricingCurrency = MyBase.Columns("PricingCurrency")
            Me.columnAmortMethod = MyBase.Columns("AmortMethod")
            Me.columnAgentCode = MyBase.Columns("AgentCode")
            Me.columnLastMailDate = MyBase.Columns("LastMailDate")
            Me.columnMailFlag = MyBase.Columns("MailFlag")
            Me.columnWithdrawalFlag = MyBase.Columns("WithdrawalFlag")
            Me.columnPerfFeeFreq = MyBase.Columns("PerfFeeFreq")
            Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
            Me.columnBaseFundCode = MyBase.Columns("BaseFundCode")
            Me.columnBndAccIntCalc = MyBase.Columns("BndAccIntCalc")
            Me.columnCPAccIntCalc = MyBase.Columns("CPAccIntCalc")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefixMap)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNDSource)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnDEVSource = New Global.System.Data.DataColumn("DEVSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVSource)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnPaymentEntityFor = New Global.System.Data.DataColumn("PaymentEntityFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityFor)
            Me.columnForeignLiquidityCurr = New Global.System.Data.DataColumn("ForeignLiquidityCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignLiquidityCurr)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADINo)
            Me.columnEqtMonitorFlag = New Global.System.Data.DataColumn("EqtMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtMonitorFlag)
            Me.columnBndMonitorFlag = New Global.System.Data.DataColumn("BndMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndMonitorFlag)
            Me.columnFundPaidUpCapital = New Global.System.Data.DataColumn("FundPaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPaidUpCapital)
            Me.columnMgsFlag = New Global.System.Data.DataColumn("MgsFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgsFlag)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnFinanceYrStart = New Global.System.Data.DataColumn("FinanceYrStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrStart)
            Me.columnFinanceYrEnd = New Global.System.Data.DataColumn("FinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrEnd)
            Me.columnNomFinanceYrEnd = New Global.System.Data.DataColumn("NomFinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFinanceYrEnd)
            Me.columnInactiveDate = New Global.System.Data.DataColumn("InactiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactiveDate)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnqCshCPGroup = New Global.System.Data.DataColumn("qCshCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshCPGroup)
            Me.columnMaxTenor = New Global.System.Data.DataColumn("MaxTenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxTenor)
            Me.columnSMFIslamic = New Global.System.Data.DataColumn("SMFIslamic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMFIslamic)
            Me.columnLimitGrp = New Global.System.Data.DataColumn("LimitGrp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitGrp)
            Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageFlag)
            Me.column7DLimit = New Global.System.Data.DataColumn("7DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column7DLimit)
            Me.column31DLimit = New Global.System.Data.DataColumn("31DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column31DLimit)
            Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundType)
            Me.columnBndInLimit = New Global.System.Data.DataColumn("BndInLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndInLimit)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnFundSortIndex = New Global.System.Data.DataColumn("FundSortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundSortIndex)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnManagementFee = New Global.System.Data.DataColumn("ManagementFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnForeignFlag = New Global.System.Data.DataColumn("ForeignFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignFlag)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG1)
            Me.columnFG2 = New Global.System.Data.DataColumn("FG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG2)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnIC = New Global.System.Data.DataColumn("IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIC)
            Me.columnKWSPCode = New Global.System.Data.DataColumn("KWSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKWSPCode)
            Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmark)
            Me.columnqIndexBenchmarkPlus = New Global.System.Data.DataColumn("qIndexBenchmarkPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmarkPlus)
            Me.columnStampDutyFlag = New Global.System.Data.DataColumn("StampDutyFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDutyFlag)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationMethod)
            Me.columnFWDValuMethod = New Global.System.Data.DataColumn("FWDValuMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWDValuMethod)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqModalCode = New Global.System.Data.DataColumn("qModalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqModalCode)
            Me.columnBondProcess = New Global.System.Data.DataColumn("BondProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondProcess)
            Me.columnBondTrnMethod = New Global.System.Data.DataColumn("BondTrnMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondTrnMethod)
            Me.columnEQTProcess = New Global.System.Data.DataColumn("EQTProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTProcess)
            Me.columnExtBnkAcc = New Global.System.Data.DataColumn("ExtBnkAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBnkAcc)
            Me.columnPayMgtFeeFlag = New Global.System.Data.DataColumn("PayMgtFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMgtFeeFlag)
            Me.columnPayOthFeeFlag = New Global.System.Data.DataColumn("PayOthFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayOthFeeFlag)
            Me.columnHiddenName1 = New Global.System.Data.DataColumn("HiddenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName1)
            Me.columnHiddenName2 = New Global.System.Data.DataColumn("HiddenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName2)
            Me.columnHiddenAdd1 = New Global.System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd1)
            Me.columnHiddenAdd2 = New Global.System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd2)
            Me.columnHiddenAdd3 = New Global.System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd3)
            Me.columnUPCapSettLeg = New Global.System.Data.DataColumn("UPCapSettLeg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCapSettLeg)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpFlag = New Global.System.Data.DataColumn("ExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpFlag)
            Me.columnGSTExpFlag = New Global.System.Data.DataColumn("GSTExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTExpFlag)
            Me.columnMonitorFlag = New Global.System.Data.DataColumn("MonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorFlag)
            Me.columnRollEOYFlag = New Global.System.Data.DataColumn("RollEOYFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollEOYFlag)
            Me.columnSkipLimitCheck = New Global.System.Data.DataColumn("SkipLimitCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipLimitCheck)
            Me.columnFundCountryID = New Global.System.Data.DataColumn("FundCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCountryID)
            Me.columnMaxPriceRise = New Global.System.Data.DataColumn("MaxPriceRise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceRise)
            Me.columnMaxPriceFall = New Global.System.Data.DataColumn("MaxPriceFall", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceFall)
            Me.columnEndInitOffPeriod = New Global.System.Data.DataColumn("EndInitOffPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndInitOffPeriod)
            Me.columnInitOffPrice = New Global.System.Data.DataColumn("InitOffPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitOffPrice)
            Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStrategyCode)
            Me.columnSkipAmortAccre = New Global.System.Data.DataColumn("SkipAmortAccre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipAmortAccre)
            Me.columnIncPurificationFlag = New Global.System.Data.DataColumn("IncPurificationFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncPurificationFlag)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.columnRiskFactor = New Global.System.Data.DataColumn("RiskFactor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskFactor)
            Me.columnShadowFlag = New Global.System.Data.DataColumn("ShadowFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShadowFlag)
            Me.columnMirrorMstFund = New Global.System.Data.DataColumn("MirrorMstFund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMirrorMstFund)
            Me.columnExchangeGnLFlag = New Global.System.Data.DataColumn("ExchangeGnLFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeGnLFlag)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnqCshInvType = New Global.System.Data.DataColumn("qCshInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshInvType)
            Me.columnqBndInvType = New Global.System.Data.DataColumn("qBndInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndInvType)
            Me.columnqEqtInvType = New Global.System.Data.DataColumn("qEqtInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtInvType)
            Me.columnEOYRolloverGraceMth = New Global.System.Data.DataColumn("EOYRolloverGraceMth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOYRolloverGraceMth)
            Me.columnCshAccruedValuation = New Global.System.Data.DataColumn("CshAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshAccruedValuation)
            Me.columnPricingCurrency = New Global.System.Data.DataColumn("PricingCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricingCurrency)
            Me.columnAmortMethod = New Global.System.Data.DataColumn("AmortMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortMethod)
            Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentCode)
            Me.columnLastMailDate = New Global.System.Data.DataColumn("LastMailDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMailDate)
            Me.columnMailFlag = New Global.System.Data.DataColumn("MailFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailFlag)
            Me.columnWithdrawalFlag = New Global.System.Data.DataColumn("WithdrawalFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawalFlag)
            Me.columnPerfFeeFreq = New Global.System.Data.DataColumn("PerfFeeFreq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeFreq)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnBaseFundCode = New Global.System.Data.DataColumn("BaseFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFundCode)
            Me.columnBndAccIntCalc = New Global.System.Data.DataColumn("BndAccIntCalc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndAccIntCalc)
            Me.columnCPAccIntCalc = New Global.System.Data.DataColumn("CPAccIntCalc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPAccIntCalc)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOFundSdfRow() As aaDORDAVIOFundSdfRow
            Return CType(Me.NewRow,aaDORDAVIOFundSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOFundSdfDataTable"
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
    Partial Public Class aaDORDAVIOFundSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOFundSdf As aaDORDAVIOFundSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundSdf = CType(Me.Table,aaDORDAVIOFundSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundPrefix() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundPrefixColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundPrefixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundPrefixMapColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BNDSource() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.BNDSourceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.BNDSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.EQTSourceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.EQTSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEVSource() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.DEVSourceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.DEVSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FXSource() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FXSourceColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FXSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaymentEntityLoc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PaymentEntityLocColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PaymentEntityLocColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaymentEntityFor() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PaymentEntityForColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PaymentEntityForColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ForeignLiquidityCurr() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ForeignLiquidityCurrColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ForeignLiquidityCurrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qManagerCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qManagerCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qCPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ADI() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ADIColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ADIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ADINo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ADINoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ADINoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EqtMonitorFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.EqtMonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.EqtMonitorFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BndMonitorFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.BndMonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.BndMonitorFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundPaidUpCapital() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundPaidUpCapitalColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundPaidUpCapitalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MgsFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MgsFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MgsFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qCDSAccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FinanceYrStart() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FinanceYrStartColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FinanceYrStartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FinanceYrEnd() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FinanceYrEndColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FinanceYrEndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomFinanceYrEnd() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.NomFinanceYrEndColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.NomFinanceYrEndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InactiveDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.InactiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.InactiveDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PlaceFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PlaceFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshCPGroup() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qCshCPGroupColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qCshCPGroupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaxTenor() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MaxTenorColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MaxTenorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMFIslamic() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.SMFIslamicColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.SMFIslamicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LimitGrp() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.LimitGrpColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.LimitGrpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrintPageFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PrintPageFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PrintPageFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _7DLimit() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf._7DLimitColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf._7DLimitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _31DLimit() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf._31DLimitColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf._31DLimitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CreditLimit() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.CreditLimitColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.CreditLimitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundType() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qFundTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qFundTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BndInLimit() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.BndInLimitColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.BndInLimitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.InactiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qCompanyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundSortIndex() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundSortIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundSortIndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SpecialValuation() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.SpecialValuationColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.SpecialValuationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ManagementFee() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ManagementFeeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ManagementFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrusteeFee() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.TrusteeFeeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.TrusteeFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ForeignFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ForeignFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ForeignFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.UTFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FG1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FG1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FG1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FG2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FG2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FG2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ContactPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PostCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qCountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.WebsiteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.TelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IC() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ICColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ICColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KWSPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.KWSPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.KWSPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qIndexBenchmarkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIndexBenchmarkPlus() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qIndexBenchmarkPlusColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qIndexBenchmarkPlusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StampDutyFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.StampDutyFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.StampDutyFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Islamic() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.IslamicColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.IslamicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValuationMethod() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ValuationMethodColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ValuationMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FWDValuMethod() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FWDValuMethodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FWDValuMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundCycle() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qModalCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qModalCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qModalCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondProcess() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.BondProcessColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.BondProcessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BondTrnMethod() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.BondTrnMethodColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.BondTrnMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EQTProcess() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.EQTProcessColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.EQTProcessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExtBnkAcc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ExtBnkAccColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ExtBnkAccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PayMgtFeeFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PayMgtFeeFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PayMgtFeeFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PayOthFeeFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PayOthFeeFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PayOthFeeFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenName1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.HiddenName1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.HiddenName1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenName2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.HiddenName2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.HiddenName2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenAdd1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.HiddenAdd1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.HiddenAdd1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenAdd2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.HiddenAdd2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.HiddenAdd2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HiddenAdd3() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.HiddenAdd3Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.HiddenAdd3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UPCapSettLeg() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.UPCapSettLegColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.UPCapSettLegColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExpFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ExpFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ExpFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GSTExpFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.GSTExpFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.GSTExpFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MonitorFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MonitorFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RollEOYFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.RollEOYFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.RollEOYFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SkipLimitCheck() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.SkipLimitCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.SkipLimitCheckColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.FundCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.FundCountryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaxPriceRise() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MaxPriceRiseColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MaxPriceRiseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaxPriceFall() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MaxPriceFallColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MaxPriceFallColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndInitOffPeriod() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.EndInitOffPeriodColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.EndInitOffPeriodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InitOffPrice() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.InitOffPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.InitOffPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStrategyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qStrategyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qStrategyCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SkipAmortAccre() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.SkipAmortAccreColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.SkipAmortAccreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncPurificationFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.IncPurificationFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.IncPurificationFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UPMultiClassType() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.UPMultiClassTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.UPMultiClassTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RiskFactor() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.RiskFactorColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.RiskFactorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShadowFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ShadowFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ShadowFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MirrorMstFund() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MirrorMstFundColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MirrorMstFundColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExchangeGnLFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.ExchangeGnLFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.ExchangeGnLFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qInvTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBndInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qBndInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qBndInvTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.qEqtInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.qEqtInvTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EOYRolloverGraceMth() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.EOYRolloverGraceMthColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.EOYRolloverGraceMthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CshAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.CshAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.CshAccruedValuationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PricingCurrency() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PricingCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PricingCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmortMethod() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.AmortMethodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.AmortMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.AgentCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastMailDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.LastMailDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.LastMailDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MailFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.MailFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.MailFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WithdrawalFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.WithdrawalFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.WithdrawalFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PerfFeeFreq() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PerfFeeFreqColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PerfFeeFreqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PerfFeeRate() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.PerfFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.PerfFeeRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BaseFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundSdf.BaseFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundSdf.BaseFundCodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFundSdfLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundSdfLookUpRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundSdfLookUp"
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
            Dim cln As aaDORDAVIOFundSdfLookUpDataTable = CType(MyBase.Clone,aaDORDAVIOFundSdfLookUpDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundSdfLookUpDataTable()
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
            Return New aaDORDAVIOFundSdfLookUpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundSdfLookUpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOFundSdfLookUpDataTable"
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
    Partial Public Class aaDORDAVIOFundSdfLookUpRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOFundSdfLookUp As aaDORDAVIOFundSdfLookUpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundSdfLookUp = CType(Me.Table,aaDORDAVIOFundSdfLookUpDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFundTypeSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundTypeSdfRow)

        Private columnqFundType As Global.System.Data.DataColumn

        Private columnFundTypeDesc As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFundTypeSdf"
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
        Public ReadOnly Property qFundTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundTypeDesc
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
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOFundTypeSdfDataTable = CType(MyBase.Clone,aaDORDAVIOFundTypeSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundTypeSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundType = MyBase.Columns("qFundType")
            Me.columnFundTypeDesc = MyBase.Columns("FundTypeDesc")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundType)
            Me.columnFundTypeDesc = New Global.System.Data.DataColumn("FundTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundTypeDesc)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOFundTypeSdfRow() As aaDORDAVIOFundTypeSdfRow
            Return CType(Me.NewRow,aaDORDAVIOFundTypeSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundTypeSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundTypeSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOFundTypeSdfDataTable"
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
    Partial Public Class aaDORDAVIOFundTypeSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOFundTypeSdf As aaDORDAVIOFundTypeSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundTypeSdf = CType(Me.Table,aaDORDAVIOFundTypeSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundType() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundTypeSdf.qFundTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundTypeSdf.qFundTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FundTypeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundTypeSdf.FundTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundTypeSdf.FundTypeDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundTypeSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundTypeSdf.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundTypeSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundTypeSdf.KeyInDateColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOSecuritySdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSecuritySdfRow)

        Private columnqAssetAccType As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnqEqtLink As Global.System.Data.DataColumn

        Private columnqBndLink As Global.System.Data.DataColumn

        Private columnqCshLink As Global.System.Data.DataColumn

        Private columnqDerLink As Global.System.Data.DataColumn

        Private columnISINCode As Global.System.Data.DataColumn

        Private columnqAssetClass As Global.System.Data.DataColumn

        Private columnStockName As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnIssuedSize As Global.System.Data.DataColumn

        Private columnqIssuerCode As Global.System.Data.DataColumn

        Private columnqKLSESector As Global.System.Data.DataColumn

        Private columnqIntSector As Global.System.Data.DataColumn

        Private columnStockCurrency As Global.System.Data.DataColumn

        Private columnqCountryID As Global.System.Data.DataColumn

        Private columnInactive As Global.System.Data.DataColumn

        Private columnStockCycle As Global.System.Data.DataColumn

        Private columnLowCostMV As Global.System.Data.DataColumn

        Private columnListedFlag As Global.System.Data.DataColumn

        Private columnIslamicFlag As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnRebatableFlag As Global.System.Data.DataColumn

        Private columnRebateFeeRate As Global.System.Data.DataColumn

        Private columnIDSource As Global.System.Data.DataColumn

        Private columnComplianceAssetClass As Global.System.Data.DataColumn

        Private columnValMethod As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOSecuritySdf"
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
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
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
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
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
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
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
        Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSecuritySdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOSecuritySdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOSecuritySdfDataTable = CType(MyBase.Clone,aaDORDAVIOSecuritySdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOSecuritySdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnIDSource = MyBase.Columns("IDSource")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnValMethod = MyBase.Columns("ValMethod")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqEqtLink = New Global.System.Data.DataColumn("qEqtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink)
            Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnqCshLink = New Global.System.Data.DataColumn("qCshLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink)
            Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnLowCostMV = New Global.System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnRebatableFlag = New Global.System.Data.DataColumn("RebatableFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebatableFlag)
            Me.columnRebateFeeRate = New Global.System.Data.DataColumn("RebateFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateFeeRate)
            Me.columnIDSource = New Global.System.Data.DataColumn("IDSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSource)
            Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceAssetClass)
            Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewaaDORDAVIOSecuritySdfRow() As aaDORDAVIOSecuritySdfRow
            Return CType(Me.NewRow,aaDORDAVIOSecuritySdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOSecuritySdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOSecuritySdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOSecuritySdfDataTable"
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
    Partial Public Class aaDORDAVIOSecuritySdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOSecuritySdf As aaDORDAVIOSecuritySdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOSecuritySdf = CType(Me.Table,aaDORDAVIOSecuritySdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qAssetAccTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qEqtLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qEqtLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qBndLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qBndLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qCshLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qCshLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qDerLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qDerLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.ISINCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qAssetClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.StockNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.StockNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qProductTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.IssuedSizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qIssuerCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qKLSESectorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qIntSectorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.StockCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.qCountryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.InactiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.StockCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.LowCostMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.ListedFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.IslamicFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.RebatableFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.RebatableFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.RebateFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.RebateFeeRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDSource() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.IDSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.IDSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.ComplianceAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.ComplianceAssetClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecuritySdf.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecuritySdf.ValMethodColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOStrategySdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStrategySdfRow)

        Private columnStrategyCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOStrategySdf"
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
            Dim cln As aaDORDAVIOStrategySdfDataTable = CType(MyBase.Clone,aaDORDAVIOStrategySdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOStrategySdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStrategyCode = MyBase.Columns("StrategyCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStrategyCode = New Global.System.Data.DataColumn("StrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrategyCode)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOStrategySdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOStrategySdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOStrategySdfDataTable"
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
    Partial Public Class aaDORDAVIOStrategySdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOStrategySdf As aaDORDAVIOStrategySdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOStrategySdf = CType(Me.Table,aaDORDAVIOStrategySdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOStrategyStockSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStrategyStockSdfRow)

        Private columnStrategyPercentage As Global.System.Data.DataColumn

        Private columnStrategyCode As Global.System.Data.DataColumn

        Private columnStockCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOStrategyStockSdf"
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
        Public ReadOnly Property StrategyPercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrategyPercentage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StrategyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrategyCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOStrategyStockSdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOStrategyStockSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOStrategyStockSdfDataTable = CType(MyBase.Clone,aaDORDAVIOStrategyStockSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOStrategyStockSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStrategyPercentage = MyBase.Columns("StrategyPercentage")
            Me.columnStrategyCode = MyBase.Columns("StrategyCode")
            Me.columnStockCode = MyBase.Columns("StockCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStrategyPercentage = New Global.System.Data.DataColumn("StrategyPercentage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrategyPercentage)
            Me.columnStrategyCode = New Global.System.Data.DataColumn("StrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrategyCode)
            Me.columnStockCode = New Global.System.Data.DataColumn("StockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCode)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOStrategyStockSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOStrategyStockSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOStrategyStockSdfDataTable"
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
    Partial Public Class aaDORDAVIOStrategyStockSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOStrategyStockSdf As aaDORDAVIOStrategyStockSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOStrategyStockSdf = CType(Me.Table,aaDORDAVIOStrategyStockSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StrategyPercentage() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockSdf.StrategyPercentageColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockSdf.StrategyPercentageColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOStrategyStockSdfSelectByStrategyExchange"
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
            Dim cln As aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable = CType(MyBase.Clone,aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable()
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
            Return New aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable"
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
    Partial Public Class aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange As aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOStrategyStockSdfSelectByStrategyExchange = CType(Me.Table,aaDORDAVIOStrategyStockSdfSelectByStrategyExchangeDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOTaxPayerSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTaxPayerSdfRow)

        Private columnClientCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOTaxPayerSdf"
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
            Dim cln As aaDORDAVIOTaxPayerSdfDataTable = CType(MyBase.Clone,aaDORDAVIOTaxPayerSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOTaxPayerSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClientCode = MyBase.Columns("ClientCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOTaxPayerSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOTaxPayerSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "aaDORDAVIOTaxPayerSdfDataTable"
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
    Partial Public Class aaDORDAVIOTaxPayerSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOTaxPayerSdf As aaDORDAVIOTaxPayerSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOTaxPayerSdf = CType(Me.Table,aaDORDAVIOTaxPayerSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOFundGrpSdfLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOFundGrpSdfLookUpRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOFundGrpSdfLookUp"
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
            Dim cln As paaDORDAVIOFundGrpSdfLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOFundGrpSdfLookUpDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOFundGrpSdfLookUpDataTable()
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
            Return New paaDORDAVIOFundGrpSdfLookUpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOFundGrpSdfLookUpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "paaDORDAVIOFundGrpSdfLookUpDataTable"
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
    Partial Public Class paaDORDAVIOFundGrpSdfLookUpRow
        Inherits Global.System.Data.DataRow

        Private tablepaaDORDAVIOFundGrpSdfLookUp As paaDORDAVIOFundGrpSdfLookUpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFundGrpSdfLookUp = CType(Me.Table,paaDORDAVIOFundGrpSdfLookUpDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOFundSdfListDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOFundSdfListRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOFundSdfList"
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
            Dim cln As paaDORDAVIOFundSdfListDataTable = CType(MyBase.Clone,paaDORDAVIOFundSdfListDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOFundSdfListDataTable()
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
            Return New paaDORDAVIOFundSdfListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOFundSdfListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "paaDORDAVIOFundSdfListDataTable"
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
    Partial Public Class paaDORDAVIOFundSdfListRow
        Inherits Global.System.Data.DataRow

        Private tablepaaDORDAVIOFundSdfList As paaDORDAVIOFundSdfListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFundSdfList = CType(Me.Table,paaDORDAVIOFundSdfListDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOFundSdfLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOFundSdfLookUpRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOFundSdfLookUp"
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
            Dim cln As paaDORDAVIOFundSdfLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOFundSdfLookUpDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOFundSdfLookUpDataTable()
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
            Return New paaDORDAVIOFundSdfLookUpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOFundSdfLookUpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "paaDORDAVIOFundSdfLookUpDataTable"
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
    Partial Public Class paaDORDAVIOFundSdfLookUpRow
        Inherits Global.System.Data.DataRow

        Private tablepaaDORDAVIOFundSdfLookUp As paaDORDAVIOFundSdfLookUpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFundSdfLookUp = CType(Me.Table,paaDORDAVIOFundSdfLookUpDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOSecuritySdfLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOSecuritySdfLookUpRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOSecuritySdfLookUp"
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
            Dim cln As paaDORDAVIOSecuritySdfLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOSecuritySdfLookUpDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOSecuritySdfLookUpDataTable()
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
            Return New paaDORDAVIOSecuritySdfLookUpRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOSecuritySdfLookUpRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "paaDORDAVIOSecuritySdfLookUpDataTable"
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
    Partial Public Class paaDORDAVIOSecuritySdfLookUpRow
        Inherits Global.System.Data.DataRow

        Private tablepaaDORDAVIOSecuritySdfLookUp As paaDORDAVIOSecuritySdfLookUpDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOSecuritySdfLookUp = CType(Me.Table,paaDORDAVIOSecuritySdfLookUpDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_aaDORDAVIOFundSDFAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_aaDORDAVIOFundSDFAllRow)

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnFundPrefix As Global.System.Data.DataColumn

        Private columnFundPrefixMap As Global.System.Data.DataColumn

        Private columnFundName As Global.System.Data.DataColumn

        Private columnFundDesc As Global.System.Data.DataColumn

        Private columnBNDSource As Global.System.Data.DataColumn

        Private columnEQTSource As Global.System.Data.DataColumn

        Private columnFXSource As Global.System.Data.DataColumn

        Private columnFundCurrency As Global.System.Data.DataColumn

        Private columnPaymentEntityLoc As Global.System.Data.DataColumn

        Private columnPaymentEntityFor As Global.System.Data.DataColumn

        Private columnForeignLiquidityCurr As Global.System.Data.DataColumn

        Private columnqManagerCode As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnADI As Global.System.Data.DataColumn

        Private columnADINo As Global.System.Data.DataColumn

        Private columnEqtMonitorFlag As Global.System.Data.DataColumn

        Private columnBndMonitorFlag As Global.System.Data.DataColumn

        Private columnFundPaidUpCapital As Global.System.Data.DataColumn

        Private columnMgsFlag As Global.System.Data.DataColumn

        Private columnqCDSAcc As Global.System.Data.DataColumn

        Private columnFinanceYrStart As Global.System.Data.DataColumn

        Private columnFinanceYrEnd As Global.System.Data.DataColumn

        Private columnNomFinanceYrEnd As Global.System.Data.DataColumn

        Private columnPlaceFlag As Global.System.Data.DataColumn

        Private columnqCshCPGroup As Global.System.Data.DataColumn

        Private columnMaxTenor As Global.System.Data.DataColumn

        Private columnSMFIslamic As Global.System.Data.DataColumn

        Private columnLimitGrp As Global.System.Data.DataColumn

        Private columnPrintPageFlag As Global.System.Data.DataColumn

        Private column7DLimit As Global.System.Data.DataColumn

        Private column31DLimit As Global.System.Data.DataColumn

        Private columnCreditLimit As Global.System.Data.DataColumn

        Private columnqFundType As Global.System.Data.DataColumn

        Private columnBndInLimit As Global.System.Data.DataColumn

        Private columnInactive As Global.System.Data.DataColumn

        Private columnqCompanyID As Global.System.Data.DataColumn

        Private columnFundSortIndex As Global.System.Data.DataColumn

        Private columnSpecialValuation As Global.System.Data.DataColumn

        Private columnManagementFee As Global.System.Data.DataColumn

        Private columnTrusteeFee As Global.System.Data.DataColumn

        Private columnForeignFlag As Global.System.Data.DataColumn

        Private columnUTFlag As Global.System.Data.DataColumn

        Private columnFG1 As Global.System.Data.DataColumn

        Private columnFG2 As Global.System.Data.DataColumn

        Private columnContactPerson As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnqCity As Global.System.Data.DataColumn

        Private columnPostCode As Global.System.Data.DataColumn

        Private columnqState As Global.System.Data.DataColumn

        Private columnqCountry As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnWebsite As Global.System.Data.DataColumn

        Private columnTel As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnIC As Global.System.Data.DataColumn

        Private columnKWSPCode As Global.System.Data.DataColumn

        Private columnqIndexBenchmark As Global.System.Data.DataColumn

        Private columnqIndexBenchmarkPlus As Global.System.Data.DataColumn

        Private columnStampDutyFlag As Global.System.Data.DataColumn

        Private columnIslamic As Global.System.Data.DataColumn

        Private columnValuationMethod As Global.System.Data.DataColumn

        Private columnFundCycle As Global.System.Data.DataColumn

        Private columnqModalCode As Global.System.Data.DataColumn

        Private columnBondProcess As Global.System.Data.DataColumn

        Private columnExtBnkAcc As Global.System.Data.DataColumn

        Private columnPayMgtFeeFlag As Global.System.Data.DataColumn

        Private columnPayOthFeeFlag As Global.System.Data.DataColumn

        Private columnHiddenName1 As Global.System.Data.DataColumn

        Private columnHiddenName2 As Global.System.Data.DataColumn

        Private columnHiddenAdd1 As Global.System.Data.DataColumn

        Private columnHiddenAdd2 As Global.System.Data.DataColumn

        Private columnHiddenAdd3 As Global.System.Data.DataColumn

        Private columnUPCapSettLeg As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnExpFlag As Global.System.Data.DataColumn

        Private columnMonitorFlag As Global.System.Data.DataColumn

        Private columnRollEOYFlag As Global.System.Data.DataColumn

        Private columnSkipLimitCheck As Global.System.Data.DataColumn

        Private columnFundCountryID As Global.System.Data.DataColumn

        Private columnMaxPriceRise As Global.System.Data.DataColumn

        Private columnMaxPriceFall As Global.System.Data.DataColumn

        Private columnEndInitOffPeriod As Global.System.Data.DataColumn

        Private columnInitOffPrice As Global.System.Data.DataColumn

        Private columnqStrategyCode As Global.System.Data.DataColumn

        Private columnSkipAmortAccre As Global.System.Data.DataColumn

        Private columnIncPurificationFlag As Global.System.Data.DataColumn

        Private columnFundCategory As Global.System.Data.DataColumn

        Private columnIcssGroup As Global.System.Data.DataColumn

        Private columnInternal As Global.System.Data.DataColumn

        Private columnLipperCode As Global.System.Data.DataColumn

        Private columnPurpose As Global.System.Data.DataColumn

        Private columnValuationFundGrp As Global.System.Data.DataColumn

        Private columnFundServiceChg As Global.System.Data.DataColumn

        Private columnClientType As Global.System.Data.DataColumn

        Private columnClientRegion As Global.System.Data.DataColumn

        Private columnUPMultiClassType As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_aaDORDAVIOFundSDFAll"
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
            Dim cln As tbl_aaDORDAVIOFundSDFAllDataTable = CType(MyBase.Clone,tbl_aaDORDAVIOFundSDFAllDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_aaDORDAVIOFundSDFAllDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefix = MyBase.Columns("FundPrefix")
            Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnBNDSource = MyBase.Columns("BNDSource")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnFXSource = MyBase.Columns("FXSource")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
            Me.columnPaymentEntityFor = MyBase.Columns("PaymentEntityFor")
            Me.columnForeignLiquidityCurr = MyBase.Columns("ForeignLiquidityCurr")
            Me.columnqManagerCode = MyBase.Columns("qManagerCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnADI = MyBase.Columns("ADI")
            Me.columnADINo = MyBase.Columns("ADINo")
            Me.columnEqtMonitorFlag = MyBase.Columns("EqtMonitorFlag")
            Me.columnBndMonitorFlag = MyBase.Columns("BndMonitorFlag")
            Me.columnFundPaidUpCapital = MyBase.Columns("FundPaidUpCapital")
            Me.columnMgsFlag = MyBase.Columns("MgsFlag")
            Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
            Me.columnFinanceYrStart = MyBase.Columns("FinanceYrStart")
            Me.columnFinanceYrEnd = MyBase.Columns("FinanceYrEnd")
            Me.columnNomFinanceYrEnd = MyBase.Columns("NomFinanceYrEnd")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnqCshCPGroup = MyBase.Columns("qCshCPGroup")
            Me.columnMaxTenor = MyBase.Columns("MaxTenor")
            Me.columnSMFIslamic = MyBase.Columns("SMFIslamic")
            Me.columnLimitGrp = MyBase.Columns("LimitGrp")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            Me.column7DLimit = MyBase.Columns("7DLimit")
            Me.column31DLimit = MyBase.Columns("31DLimit")
            Me.columnCreditLimit = MyBase.Columns("CreditLimit")
            Me.columnqFundType = MyBase.Columns("qFundType")
            Me.columnBndInLimit = MyBase.Columns("BndInLimit")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnFundSortIndex = MyBase.Columns("FundSortIndex")
            Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
            Me.columnManagementFee = MyBase.Columns("ManagementFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFG1 = MyBase.Columns("FG1")
            Me.columnFG2 = MyBase.Columns("FG2")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnqCity = MyBase.Columns("qCity")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnqState = MyBase.Columns("qState")
            Me.columnqCountry = MyBase.Columns("qCountry")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnIC = MyBase.Columns("IC")
            Me.columnKWSPCode = MyBase.Columns("KWSPCode")
            Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
            Me.columnqIndexBenchmarkPlus = MyBase.Columns("qIndexBenchmarkPlus")
            Me.columnStampDutyFlag = MyBase.Columns("StampDutyFlag")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
            Me.columnFundCycle = MyBase.Columns("FundCycle")
            Me.columnqModalCode = MyBase.Columns("qModalCode")
            Me.columnBondProcess = MyBase.Columns("BondProcess")
            Me.columnExtBnkAcc = MyBase.Columns("ExtBnkAcc")
            Me.columnPayMgtFeeFlag = MyBase.Columns("PayMgtFeeFlag")
            Me.columnPayOthFeeFlag = MyBase.Columns("PayOthFeeFlag")
            Me.columnHiddenName1 = MyBase.Columns("HiddenName1")
            Me.columnHiddenName2 = MyBase.Columns("HiddenName2")
            Me.columnHiddenAdd1 = MyBase.Columns("HiddenAdd1")
            Me.columnHiddenAdd2 = MyBase.Columns("HiddenAdd2")
            Me.columnHiddenAdd3 = MyBase.Columns("HiddenAdd3")
            Me.columnUPCapSettLeg = MyBase.Columns("UPCapSettLeg")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnExpFlag = MyBase.Columns("ExpFlag")
            Me.columnMonitorFlag = MyBase.Columns("MonitorFlag")
            Me.columnRollEOYFlag = MyBase.Columns("RollEOYFlag")
            Me.columnSkipLimitCheck = MyBase.Columns("SkipLimitCheck")
            Me.columnFundCountryID = MyBase.Columns("FundCountryID")
            Me.columnMaxPriceRise = MyBase.Columns("MaxPriceRise")
            Me.columnMaxPriceFall = MyBase.Columns("MaxPriceFall")
            Me.columnEndInitOffPeriod = MyBase.Columns("EndInitOffPeriod")
            Me.columnInitOffPrice = MyBase.Columns("InitOffPrice")
            Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
            Me.columnSkipAmortAccre = MyBase.Columns("SkipAmortAccre")
            Me.columnIncPurificationFlag = MyBase.Columns("IncPurificationFlag")
            Me.columnFundCategory = MyBase.Columns("FundCategory")
            Me.columnIcssGroup = MyBase.Columns("IcssGroup")
            Me.columnInternal = MyBase.Columns("Internal")
            Me.columnLipperCode = MyBase.Columns("LipperCode")
            Me.columnPurpose = MyBase.Columns("Purpose")
            Me.columnValuationFundGrp = MyBase.Columns("ValuationFundGrp")
            Me.columnFundServiceChg = MyBase.Columns("FundServiceChg")
            Me.columnClientType = MyBase.Columns("ClientType")
            Me.columnClientRegion = MyBase.Columns("ClientRegion")
            Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefix)
            Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefixMap)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNDSource)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnPaymentEntityFor = New Global.System.Data.DataColumn("PaymentEntityFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityFor)
            Me.columnForeignLiquidityCurr = New Global.System.Data.DataColumn("ForeignLiquidityCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignLiquidityCurr)
            Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnADI = New Global.System.Data.DataColumn("ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI)
            Me.columnADINo = New Global.System.Data.DataColumn("ADINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADINo)
            Me.columnEqtMonitorFlag = New Global.System.Data.DataColumn("EqtMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqtMonitorFlag)
            Me.columnBndMonitorFlag = New Global.System.Data.DataColumn("BndMonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndMonitorFlag)
            Me.columnFundPaidUpCapital = New Global.System.Data.DataColumn("FundPaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPaidUpCapital)
            Me.columnMgsFlag = New Global.System.Data.DataColumn("MgsFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgsFlag)
            Me.columnqCDSAcc = New Global.System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCDSAcc)
            Me.columnFinanceYrStart = New Global.System.Data.DataColumn("FinanceYrStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrStart)
            Me.columnFinanceYrEnd = New Global.System.Data.DataColumn("FinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanceYrEnd)
            Me.columnNomFinanceYrEnd = New Global.System.Data.DataColumn("NomFinanceYrEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFinanceYrEnd)
            Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnqCshCPGroup = New Global.System.Data.DataColumn("qCshCPGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshCPGroup)
            Me.columnMaxTenor = New Global.System.Data.DataColumn("MaxTenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxTenor)
            Me.columnSMFIslamic = New Global.System.Data.DataColumn("SMFIslamic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMFIslamic)
            Me.columnLimitGrp = New Global.System.Data.DataColumn("LimitGrp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitGrp)
            Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageFlag)
            Me.column7DLimit = New Global.System.Data.DataColumn("7DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column7DLimit)
            Me.column31DLimit = New Global.System.Data.DataColumn("31DLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column31DLimit)
            Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnqFundType = New Global.System.Data.DataColumn("qFundType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundType)
            Me.columnBndInLimit = New Global.System.Data.DataColumn("BndInLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndInLimit)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnFundSortIndex = New Global.System.Data.DataColumn("FundSortIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundSortIndex)
            Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnManagementFee = New Global.System.Data.DataColumn("ManagementFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementFee)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnForeignFlag = New Global.System.Data.DataColumn("ForeignFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignFlag)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG1)
            Me.columnFG2 = New Global.System.Data.DataColumn("FG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFG2)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnqCity = New Global.System.Data.DataColumn("qCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnqState = New Global.System.Data.DataColumn("qState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqState)
            Me.columnqCountry = New Global.System.Data.DataColumn("qCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnIC = New Global.System.Data.DataColumn("IC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIC)
            Me.columnKWSPCode = New Global.System.Data.DataColumn("KWSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKWSPCode)
            Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmark)
            Me.columnqIndexBenchmarkPlus = New Global.System.Data.DataColumn("qIndexBenchmarkPlus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIndexBenchmarkPlus)
            Me.columnStampDutyFlag = New Global.System.Data.DataColumn("StampDutyFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDutyFlag)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnValuationMethod = New Global.System.Data.DataColumn("ValuationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationMethod)
            Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqModalCode = New Global.System.Data.DataColumn("qModalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqModalCode)
            Me.columnBondProcess = New Global.System.Data.DataColumn("BondProcess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondProcess)
            Me.columnExtBnkAcc = New Global.System.Data.DataColumn("ExtBnkAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBnkAcc)
            Me.columnPayMgtFeeFlag = New Global.System.Data.DataColumn("PayMgtFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMgtFeeFlag)
            Me.columnPayOthFeeFlag = New Global.System.Data.DataColumn("PayOthFeeFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayOthFeeFlag)
            Me.columnHiddenName1 = New Global.System.Data.DataColumn("HiddenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName1)
            Me.columnHiddenName2 = New Global.System.Data.DataColumn("HiddenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenName2)
            Me.columnHiddenAdd1 = New Global.System.Data.DataColumn("HiddenAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd1)
            Me.columnHiddenAdd2 = New Global.System.Data.DataColumn("HiddenAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd2)
            Me.columnHiddenAdd3 = New Global.System.Data.DataColumn("HiddenAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiddenAdd3)
            Me.columnUPCapSettLeg = New Global.System.Data.DataColumn("UPCapSettLeg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCapSettLeg)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpFlag = New Global.System.Data.DataColumn("ExpFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpFlag)
            Me.columnMonitorFlag = New Global.System.Data.DataColumn("MonitorFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorFlag)
            Me.columnRollEOYFlag = New Global.System.Data.DataColumn("RollEOYFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollEOYFlag)
            Me.columnSkipLimitCheck = New Global.System.Data.DataColumn("SkipLimitCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipLimitCheck)
            Me.columnFundCountryID = New Global.System.Data.DataColumn("FundCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCountryID)
            Me.columnMaxPriceRise = New Global.System.Data.DataColumn("MaxPriceRise", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceRise)
            Me.columnMaxPriceFall = New Global.System.Data.DataColumn("MaxPriceFall", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPriceFall)
            Me.columnEndInitOffPeriod = New Global.System.Data.DataColumn("EndInitOffPeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndInitOffPeriod)
            Me.columnInitOffPrice = New Global.System.Data.DataColumn("InitOffPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitOffPrice)
            Me.columnqStrategyCode = New Global.System.Data.DataColumn("qStrategyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStrategyCode)
            Me.columnSkipAmortAccre = New Global.System.Data.DataColumn("SkipAmortAccre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipAmortAccre)
            Me.columnIncPurificationFlag = New Global.System.Data.DataColumn("IncPurificationFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncPurificationFlag)
            Me.columnFundCategory = New Global.System.Data.DataColumn("FundCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCategory)
            Me.columnIcssGroup = New Global.System.Data.DataColumn("IcssGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcssGroup)
            Me.columnInternal = New Global.System.Data.DataColumn("Internal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal)
            Me.columnLipperCode = New Global.System.Data.DataColumn("LipperCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipperCode)
            Me.columnPurpose = New Global.System.Data.DataColumn("Purpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurpose)
            Me.columnValuationFundGrp = New Global.System.Data.DataColumn("ValuationFundGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuationFundGrp)
            Me.columnFundServiceChg = New Global.System.Data.DataColumn("FundServiceChg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundServiceChg)
            Me.columnClientType = New Global.System.Data.DataColumn("ClientType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientType)
            Me.columnClientRegion = New Global.System.Data.DataColumn("ClientRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientRegion)
            Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_aaDORDAVIOFundSDFAllRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_aaDORDAVIOFundSDFAllRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "tbl_aaDORDAVIOFundSDFAllDataTable"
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
    Partial Public Class tbl_aaDORDAVIOFundSDFAllRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_aaDORDAVIOFundSDFAll As tbl_aaDORDAVIOFundSDFAllDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_aaDORDAVIOFundSDFAll = CType(Me.Table,tbl_aaDORDAVIOFundSDFAllDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_aaDORDAVIOSecuritySDFAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_aaDORDAVIOSecuritySDFAllRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_aaDORDAVIOSecuritySDFAll"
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
            Dim cln As tbl_aaDORDAVIOSecuritySDFAllDataTable = CType(MyBase.Clone,tbl_aaDORDAVIOSecuritySDFAllDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_aaDORDAVIOSecuritySDFAllDataTable()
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
            Return New tbl_aaDORDAVIOSecuritySDFAllRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_aaDORDAVIOSecuritySDFAllRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFTran = New dsSDFTran()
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
            attribute2.FixedValue = "tbl_aaDORDAVIOSecuritySDFAllDataTable"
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
    Partial Public Class tbl_aaDORDAVIOSecuritySDFAllRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_aaDORDAVIOSecuritySDFAll As tbl_aaDORDAVIOSecuritySDFAllDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_aaDORDAVIOSecuritySDFAll = CType(Me.Table,tbl_aaDORDAVIOSecuritySDFAllDataTable)
        End Sub

    End Class

End Class

End Namespace
