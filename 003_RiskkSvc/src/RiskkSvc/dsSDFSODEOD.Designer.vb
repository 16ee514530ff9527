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
 Global.System.Xml.Serialization.XmlRootAttribute("dsSDFSODEOD"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSDFSODEOD
    Inherits Global.System.Data.DataSet

    Private tableBoAAASODEODAdHocSdf As BoAAASODEODAdHocSdfDataTable

    Private tableBoAAASODEODProcessTypeSdf As BoAAASODEODProcessTypeSdfDataTable

    Private tableBoAAASODEODSdf As BoAAASODEODSdfDataTable

    Private tableBoAAAUTPriceUploadSdf As BoAAAUTPriceUploadSdfDataTable

    Private tableBoDORDAVIOPriceMatchLog As BoDORDAVIOPriceMatchLogDataTable

    Private tableBoDORDAVIOPriceStaleLog As BoDORDAVIOPriceStaleLogDataTable

    Private tableBoDORDAVIOShariahReClassTrn As BoDORDAVIOShariahReClassTrnDataTable

    Private tableBoDORDAVIOShariahReClassUploadPdf As BoDORDAVIOShariahReClassUploadPdfDataTable

    Private tableMaxCycleSeq As MaxCycleSeqDataTable

    Private tableaaDORDAVIOBizDateHst As aaDORDAVIOBizDateHstDataTable

    Private tableaaDORDAVIOPriceUploadSdf As aaDORDAVIOPriceUploadSdfDataTable

    Private tableaaDORDAVIORunningNoPrefSdf As aaDORDAVIORunningNoPrefSdfDataTable

    Private tablepBoAAASODEODAdHocSdf As pBoAAASODEODAdHocSdfDataTable

    Private tablesp_EODPriceMatchingCheck As sp_EODPriceMatchingCheckDataTable

    Private tablesp_EODPriceStaleCheck As sp_EODPriceStaleCheckDataTable

    Private tablesp_GetCycleInfoByCycleRootScriptID As sp_GetCycleInfoByCycleRootScriptIDDataTable

    Private tablesp_GetCycleScriptListByCycleRootScriptID As sp_GetCycleScriptListByCycleRootScriptIDDataTable

    Private tablesp_InsIntotmpNorrotorCIMBHst As sp_InsIntotmpNorrotorCIMBHstDataTable

    Private tablesp_InsIntotmpNorrotorDeutHst As sp_InsIntotmpNorrotorDeutHstDataTable

    Private tablesp_RollExchange As sp_RollExchangeDataTable

    Private tablesp_SYSAdvanceRollTBCheck As sp_SYSAdvanceRollTBCheckDataTable

    Private tablesp_UpdFrmtmpNorrotorCIMBHst As sp_UpdFrmtmpNorrotorCIMBHstDataTable

    Private tablesp_UpdFrmtmpNorrotorDeutHst As sp_UpdFrmtmpNorrotorDeutHstDataTable

    Private tablesp_BulkBondWebDP As sp_BulkBondWebDPDataTable

    Private tablesp_BulkBursaPriceOUD As sp_BulkBursaPriceOUDDataTable

    Private tablesp_BulkCurrencyOUD As sp_BulkCurrencyOUDDataTable

    Private tablesp_BulkInsertBernamaEquitiesPriceDRANEZA As sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable

    Private tablesp_BulkInsertBernamaEquitiesPriceIVCAP As sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable

    Private tablesp_BulkInsertBernamaEquitiesPriceTORVATOR As sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable

    Private tablesp_BulkInsertBondWebPrice As sp_BulkInsertBondWebPriceDataTable

    Private tablesp_BulkInsertBondWebPriceA As sp_BulkInsertBondWebPriceADataTable

    Private tablesp_BulkInsertBondWebPriceCP As sp_BulkInsertBondWebPriceCPDataTable

    Private tablesp_BulkInsertBursaCorpEvt As sp_BulkInsertBursaCorpEvtDataTable

    Private tablesp_BulkInsertBursaStationIndices As sp_BulkInsertBursaStationIndicesDataTable

    Private tablesp_BulkInsertBursaStationPrice As sp_BulkInsertBursaStationPriceDataTable

    Private tablesp_BulkInsertFCAMCapIQPrice As sp_BulkInsertFCAMCapIQPriceDataTable

    Private tablesp_BulkInsertHLEquitiesPrice As sp_BulkInsertHLEquitiesPriceDataTable

    Private tablesp_BulkInsertN2NEquitiesPrice As sp_BulkInsertN2NEquitiesPriceDataTable

    Private tablesp_BulkInsertNextView As sp_BulkInsertNextViewDataTable

    Private tablesp_BulkInsertNextViewIndicesSTMB As sp_BulkInsertNextViewIndicesSTMBDataTable

    Private tablesp_BulkInsertPriceDP As sp_BulkInsertPriceDPDataTable

    Private tablesp_BulkInsertTORVATOR_SCBPrice As sp_BulkInsertTORVATOR_SCBPriceDataTable

    Private tablesp_BulkInsertUpdateRatingBondWeb As sp_BulkInsertUpdateRatingBondWebDataTable

    Private tablesp_InsMissingSectorsfrmBPAMERS As sp_InsMissingSectorsfrmBPAMERSDataTable

    Private tablesp_InsMissingStkExchfrmTmpSecSdf As sp_InsMissingStkExchfrmTmpSecSdfDataTable

    Private tablesp_InsPricefrmBPAMERP As sp_InsPricefrmBPAMERPDataTable

    Private tablesp_UpdFrmTmpNorrotorXenosCore As sp_UpdFrmTmpNorrotorXenosCoreDataTable

    Private tablesp_UpdFrmTmpNorrotorXenosFAM As sp_UpdFrmTmpNorrotorXenosFAMDataTable

    Private tablesp_UpdFrmTmpNorrotorXenosFAM_FWD As sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable

    Private tablesp_UpdaaBndSecPdffrmBPAMERS As sp_UpdaaBndSecPdffrmBPAMERSDataTable

    Private tablesp_UpdaaBndSecPdffromTmpSecSdf As sp_UpdaaBndSecPdffromTmpSecSdfDataTable

    Private tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS As sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable

    Private tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf As sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable

    Private tablesp_UpdaaEqtSecPdffrmTmpSecPdf As sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable

    Private tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf As sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable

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
            If (Not (ds.Tables("BoAAASODEODAdHocSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASODEODAdHocSdfDataTable(ds.Tables("BoAAASODEODAdHocSdf")))
            End If
            If (Not (ds.Tables("BoAAASODEODProcessTypeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASODEODProcessTypeSdfDataTable(ds.Tables("BoAAASODEODProcessTypeSdf")))
            End If
            If (Not (ds.Tables("BoAAASODEODSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASODEODSdfDataTable(ds.Tables("BoAAASODEODSdf")))
            End If
            If (Not (ds.Tables("BoAAAUTPriceUploadSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUTPriceUploadSdfDataTable(ds.Tables("BoAAAUTPriceUploadSdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPriceMatchLog")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPriceMatchLogDataTable(ds.Tables("BoDORDAVIOPriceMatchLog")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPriceStaleLog")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPriceStaleLogDataTable(ds.Tables("BoDORDAVIOPriceStaleLog")))
            End If
            If (Not (ds.Tables("BoDORDAVIOShariahReClassTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOShariahReClassTrnDataTable(ds.Tables("BoDORDAVIOShariahReClassTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOShariahReClassUploadPdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOShariahReClassUploadPdfDataTable(ds.Tables("BoDORDAVIOShariahReClassUploadPdf")))
            End If
            If (Not (ds.Tables("MaxCycleSeq")) Is Nothing) Then
                MyBase.Tables.Add(New MaxCycleSeqDataTable(ds.Tables("MaxCycleSeq")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBizDateHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBizDateHstDataTable(ds.Tables("aaDORDAVIOBizDateHst")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPriceUploadSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPriceUploadSdfDataTable(ds.Tables("aaDORDAVIOPriceUploadSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIORunningNoPrefSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORunningNoPrefSdfDataTable(ds.Tables("aaDORDAVIORunningNoPrefSdf")))
            End If
            If (Not (ds.Tables("pBoAAASODEODAdHocSdf")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAASODEODAdHocSdfDataTable(ds.Tables("pBoAAASODEODAdHocSdf")))
            End If
            If (Not (ds.Tables("sp_EODPriceMatchingCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EODPriceMatchingCheckDataTable(ds.Tables("sp_EODPriceMatchingCheck")))
            End If
            If (Not (ds.Tables("sp_EODPriceStaleCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EODPriceStaleCheckDataTable(ds.Tables("sp_EODPriceStaleCheck")))
            End If
            If (Not (ds.Tables("sp_GetCycleInfoByCycleRootScriptID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetCycleInfoByCycleRootScriptIDDataTable(ds.Tables("sp_GetCycleInfoByCycleRootScriptID")))
            End If
            If (Not (ds.Tables("sp_GetCycleScriptListByCycleRootScriptID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetCycleScriptListByCycleRootScriptIDDataTable(ds.Tables("sp_GetCycleScriptListByCycleRootScriptID")))
            End If
            If (Not (ds.Tables("sp_InsIntotmpNorrotorCIMBHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsIntotmpNorrotorCIMBHstDataTable(ds.Tables("sp_InsIntotmpNorrotorCIMBHst")))
            End If
            If (Not (ds.Tables("sp_InsIntotmpNorrotorDeutHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsIntotmpNorrotorDeutHstDataTable(ds.Tables("sp_InsIntotmpNorrotorDeutHst")))
            End If
            If (Not (ds.Tables("sp_RollExchange")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RollExchangeDataTable(ds.Tables("sp_RollExchange")))
            End If
            If (Not (ds.Tables("sp_SYSAdvanceRollTBCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_SYSAdvanceRollTBCheckDataTable(ds.Tables("sp_SYSAdvanceRollTBCheck")))
            End If
            If (Not (ds.Tables("sp_UpdFrmtmpNorrotorCIMBHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmtmpNorrotorCIMBHstDataTable(ds.Tables("sp_UpdFrmtmpNorrotorCIMBHst")))
            End If
            If (Not (ds.Tables("sp_UpdFrmtmpNorrotorDeutHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmtmpNorrotorDeutHstDataTable(ds.Tables("sp_UpdFrmtmpNorrotorDeutHst")))
            End If
            If (Not (ds.Tables("sp_BulkBondWebDP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkBondWebDPDataTable(ds.Tables("sp_BulkBondWebDP")))
            End If
            If (Not (ds.Tables("sp_BulkBursaPriceOUD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkBursaPriceOUDDataTable(ds.Tables("sp_BulkBursaPriceOUD")))
            End If
            If (Not (ds.Tables("sp_BulkCurrencyOUD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkCurrencyOUDDataTable(ds.Tables("sp_BulkCurrencyOUD")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBernamaEquitiesPriceDRANEZA")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable(ds.Tables("sp_BulkInsertBernamaEquitiesPriceDRANEZA")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBernamaEquitiesPriceIVCAP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable(ds.Tables("sp_BulkInsertBernamaEquitiesPriceIVCAP")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBernamaEquitiesPriceTORVATOR")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable(ds.Tables("sp_BulkInsertBernamaEquitiesPriceTORVATOR")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBondWebPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBondWebPriceDataTable(ds.Tables("sp_BulkInsertBondWebPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBondWebPriceA")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBondWebPriceADataTable(ds.Tables("sp_BulkInsertBondWebPriceA")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBondWebPriceCP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBondWebPriceCPDataTable(ds.Tables("sp_BulkInsertBondWebPriceCP")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBursaCorpEvt")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBursaCorpEvtDataTable(ds.Tables("sp_BulkInsertBursaCorpEvt")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBursaStationIndices")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBursaStationIndicesDataTable(ds.Tables("sp_BulkInsertBursaStationIndices")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBursaStationPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBursaStationPriceDataTable(ds.Tables("sp_BulkInsertBursaStationPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertFCAMCapIQPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertFCAMCapIQPriceDataTable(ds.Tables("sp_BulkInsertFCAMCapIQPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertHLEquitiesPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertHLEquitiesPriceDataTable(ds.Tables("sp_BulkInsertHLEquitiesPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertN2NEquitiesPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertN2NEquitiesPriceDataTable(ds.Tables("sp_BulkInsertN2NEquitiesPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertNextView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertNextViewDataTable(ds.Tables("sp_BulkInsertNextView")))
            End If
            If (Not (ds.Tables("sp_BulkInsertNextViewIndicesSTMB")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertNextViewIndicesSTMBDataTable(ds.Tables("sp_BulkInsertNextViewIndicesSTMB")))
            End If
            If (Not (ds.Tables("sp_BulkInsertPriceDP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertPriceDPDataTable(ds.Tables("sp_BulkInsertPriceDP")))
            End If
            If (Not (ds.Tables("sp_BulkInsertTORVATOR_SCBPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertTORVATOR_SCBPriceDataTable(ds.Tables("sp_BulkInsertTORVATOR_SCBPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertUpdateRatingBondWeb")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertUpdateRatingBondWebDataTable(ds.Tables("sp_BulkInsertUpdateRatingBondWeb")))
            End If
            If (Not (ds.Tables("sp_InsMissingSectorsfrmBPAMERS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsMissingSectorsfrmBPAMERSDataTable(ds.Tables("sp_InsMissingSectorsfrmBPAMERS")))
            End If
            If (Not (ds.Tables("sp_InsMissingStkExchfrmTmpSecSdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsMissingStkExchfrmTmpSecSdfDataTable(ds.Tables("sp_InsMissingStkExchfrmTmpSecSdf")))
            End If
            If (Not (ds.Tables("sp_InsPricefrmBPAMERP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsPricefrmBPAMERPDataTable(ds.Tables("sp_InsPricefrmBPAMERP")))
            End If
            If (Not (ds.Tables("sp_UpdFrmTmpNorrotorXenosCore")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmTmpNorrotorXenosCoreDataTable(ds.Tables("sp_UpdFrmTmpNorrotorXenosCore")))
            End If
            If (Not (ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmTmpNorrotorXenosFAMDataTable(ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM")))
            End If
            If (Not (ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM_FWD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable(ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM_FWD")))
            End If
            If (Not (ds.Tables("sp_UpdaaBndSecPdffrmBPAMERS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaBndSecPdffrmBPAMERSDataTable(ds.Tables("sp_UpdaaBndSecPdffrmBPAMERS")))
            End If
            If (Not (ds.Tables("sp_UpdaaBndSecPdffromTmpSecSdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaBndSecPdffromTmpSecSdfDataTable(ds.Tables("sp_UpdaaBndSecPdffromTmpSecSdf")))
            End If
            If (Not (ds.Tables("sp_UpdaaDORDAVIOSecSdffrmBPAMERS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable(ds.Tables("sp_UpdaaDORDAVIOSecSdffrmBPAMERS")))
            End If
            If (Not (ds.Tables("sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable(ds.Tables("sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf")))
            End If
            If (Not (ds.Tables("sp_UpdaaEqtSecPdffrmTmpSecPdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable(ds.Tables("sp_UpdaaEqtSecPdffrmTmpSecPdf")))
            End If
            If (Not (ds.Tables("sp_UpdateIssueSize2aaDORDAVIOSecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable(ds.Tables("sp_UpdateIssueSize2aaDORDAVIOSecuritySdf")))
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
    Public ReadOnly Property BoAAASODEODAdHocSdf() As BoAAASODEODAdHocSdfDataTable
        Get
            Return Me.tableBoAAASODEODAdHocSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAASODEODProcessTypeSdf() As BoAAASODEODProcessTypeSdfDataTable
        Get
            Return Me.tableBoAAASODEODProcessTypeSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAASODEODSdf() As BoAAASODEODSdfDataTable
        Get
            Return Me.tableBoAAASODEODSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAUTPriceUploadSdf() As BoAAAUTPriceUploadSdfDataTable
        Get
            Return Me.tableBoAAAUTPriceUploadSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOPriceMatchLog() As BoDORDAVIOPriceMatchLogDataTable
        Get
            Return Me.tableBoDORDAVIOPriceMatchLog
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOPriceStaleLog() As BoDORDAVIOPriceStaleLogDataTable
        Get
            Return Me.tableBoDORDAVIOPriceStaleLog
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOShariahReClassTrn() As BoDORDAVIOShariahReClassTrnDataTable
        Get
            Return Me.tableBoDORDAVIOShariahReClassTrn
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOShariahReClassUploadPdf() As BoDORDAVIOShariahReClassUploadPdfDataTable
        Get
            Return Me.tableBoDORDAVIOShariahReClassUploadPdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MaxCycleSeq() As MaxCycleSeqDataTable
        Get
            Return Me.tableMaxCycleSeq
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOBizDateHst() As aaDORDAVIOBizDateHstDataTable
        Get
            Return Me.tableaaDORDAVIOBizDateHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIOPriceUploadSdf() As aaDORDAVIOPriceUploadSdfDataTable
        Get
            Return Me.tableaaDORDAVIOPriceUploadSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aaDORDAVIORunningNoPrefSdf() As aaDORDAVIORunningNoPrefSdfDataTable
        Get
            Return Me.tableaaDORDAVIORunningNoPrefSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoAAASODEODAdHocSdf() As pBoAAASODEODAdHocSdfDataTable
        Get
            Return Me.tablepBoAAASODEODAdHocSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_EODPriceMatchingCheck() As sp_EODPriceMatchingCheckDataTable
        Get
            Return Me.tablesp_EODPriceMatchingCheck
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_EODPriceStaleCheck() As sp_EODPriceStaleCheckDataTable
        Get
            Return Me.tablesp_EODPriceStaleCheck
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetCycleInfoByCycleRootScriptID() As sp_GetCycleInfoByCycleRootScriptIDDataTable
        Get
            Return Me.tablesp_GetCycleInfoByCycleRootScriptID
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GetCycleScriptListByCycleRootScriptID() As sp_GetCycleScriptListByCycleRootScriptIDDataTable
        Get
            Return Me.tablesp_GetCycleScriptListByCycleRootScriptID
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_InsIntotmpNorrotorCIMBHst() As sp_InsIntotmpNorrotorCIMBHstDataTable
        Get
            Return Me.tablesp_InsIntotmpNorrotorCIMBHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_InsIntotmpNorrotorDeutHst() As sp_InsIntotmpNorrotorDeutHstDataTable
        Get
            Return Me.tablesp_InsIntotmpNorrotorDeutHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_RollExchange() As sp_RollExchangeDataTable
        Get
            Return Me.tablesp_RollExchange
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_SYSAdvanceRollTBCheck() As sp_SYSAdvanceRollTBCheckDataTable
        Get
            Return Me.tablesp_SYSAdvanceRollTBCheck
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdFrmtmpNorrotorCIMBHst() As sp_UpdFrmtmpNorrotorCIMBHstDataTable
        Get
            Return Me.tablesp_UpdFrmtmpNorrotorCIMBHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdFrmtmpNorrotorDeutHst() As sp_UpdFrmtmpNorrotorDeutHstDataTable
        Get
            Return Me.tablesp_UpdFrmtmpNorrotorDeutHst
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkBondWebDP() As sp_BulkBondWebDPDataTable
        Get
            Return Me.tablesp_BulkBondWebDP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkBursaPriceOUD() As sp_BulkBursaPriceOUDDataTable
        Get
            Return Me.tablesp_BulkBursaPriceOUD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkCurrencyOUD() As sp_BulkCurrencyOUDDataTable
        Get
            Return Me.tablesp_BulkCurrencyOUD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBernamaEquitiesPriceDRANEZA() As sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable
        Get
            Return Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBernamaEquitiesPriceIVCAP() As sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable
        Get
            Return Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBernamaEquitiesPriceTORVATOR() As sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable
        Get
            Return Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBondWebPrice() As sp_BulkInsertBondWebPriceDataTable
        Get
            Return Me.tablesp_BulkInsertBondWebPrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBondWebPriceA() As sp_BulkInsertBondWebPriceADataTable
        Get
            Return Me.tablesp_BulkInsertBondWebPriceA
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBondWebPriceCP() As sp_BulkInsertBondWebPriceCPDataTable
        Get
            Return Me.tablesp_BulkInsertBondWebPriceCP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBursaCorpEvt() As sp_BulkInsertBursaCorpEvtDataTable
        Get
            Return Me.tablesp_BulkInsertBursaCorpEvt
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBursaStationIndices() As sp_BulkInsertBursaStationIndicesDataTable
        Get
            Return Me.tablesp_BulkInsertBursaStationIndices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertBursaStationPrice() As sp_BulkInsertBursaStationPriceDataTable
        Get
            Return Me.tablesp_BulkInsertBursaStationPrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertFCAMCapIQPrice() As sp_BulkInsertFCAMCapIQPriceDataTable
        Get
            Return Me.tablesp_BulkInsertFCAMCapIQPrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertHLEquitiesPrice() As sp_BulkInsertHLEquitiesPriceDataTable
        Get
            Return Me.tablesp_BulkInsertHLEquitiesPrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertN2NEquitiesPrice() As sp_BulkInsertN2NEquitiesPriceDataTable
        Get
            Return Me.tablesp_BulkInsertN2NEquitiesPrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertNextView() As sp_BulkInsertNextViewDataTable
        Get
            Return Me.tablesp_BulkInsertNextView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertNextViewIndicesSTMB() As sp_BulkInsertNextViewIndicesSTMBDataTable
        Get
            Return Me.tablesp_BulkInsertNextViewIndicesSTMB
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertPriceDP() As sp_BulkInsertPriceDPDataTable
        Get
            Return Me.tablesp_BulkInsertPriceDP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertTORVATOR_SCBPrice() As sp_BulkInsertTORVATOR_SCBPriceDataTable
        Get
            Return Me.tablesp_BulkInsertTORVATOR_SCBPrice
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BulkInsertUpdateRatingBondWeb() As sp_BulkInsertUpdateRatingBondWebDataTable
        Get
            Return Me.tablesp_BulkInsertUpdateRatingBondWeb
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_InsMissingSectorsfrmBPAMERS() As sp_InsMissingSectorsfrmBPAMERSDataTable
        Get
            Return Me.tablesp_InsMissingSectorsfrmBPAMERS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_InsMissingStkExchfrmTmpSecSdf() As sp_InsMissingStkExchfrmTmpSecSdfDataTable
        Get
            Return Me.tablesp_InsMissingStkExchfrmTmpSecSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_InsPricefrmBPAMERP() As sp_InsPricefrmBPAMERPDataTable
        Get
            Return Me.tablesp_InsPricefrmBPAMERP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdFrmTmpNorrotorXenosCore() As sp_UpdFrmTmpNorrotorXenosCoreDataTable
        Get
            Return Me.tablesp_UpdFrmTmpNorrotorXenosCore
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdFrmTmpNorrotorXenosFAM() As sp_UpdFrmTmpNorrotorXenosFAMDataTable
        Get
            Return Me.tablesp_UpdFrmTmpNorrotorXenosFAM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdFrmTmpNorrotorXenosFAM_FWD() As sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable
        Get
            Return Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdaaBndSecPdffrmBPAMERS() As sp_UpdaaBndSecPdffrmBPAMERSDataTable
        Get
            Return Me.tablesp_UpdaaBndSecPdffrmBPAMERS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdaaBndSecPdffromTmpSecSdf() As sp_UpdaaBndSecPdffromTmpSecSdfDataTable
        Get
            Return Me.tablesp_UpdaaBndSecPdffromTmpSecSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdaaDORDAVIOSecSdffrmBPAMERS() As sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable
        Get
            Return Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf() As sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable
        Get
            Return Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdaaEqtSecPdffrmTmpSecPdf() As sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable
        Get
            Return Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UpdateIssueSize2aaDORDAVIOSecuritySdf() As sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable
        Get
            Return Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf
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
        Dim cln As dsSDFSODEOD = CType(MyBase.Clone,dsSDFSODEOD)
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
            If (Not (ds.Tables("BoAAASODEODAdHocSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASODEODAdHocSdfDataTable(ds.Tables("BoAAASODEODAdHocSdf")))
            End If
            If (Not (ds.Tables("BoAAASODEODProcessTypeSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASODEODProcessTypeSdfDataTable(ds.Tables("BoAAASODEODProcessTypeSdf")))
            End If
            If (Not (ds.Tables("BoAAASODEODSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAASODEODSdfDataTable(ds.Tables("BoAAASODEODSdf")))
            End If
            If (Not (ds.Tables("BoAAAUTPriceUploadSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUTPriceUploadSdfDataTable(ds.Tables("BoAAAUTPriceUploadSdf")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPriceMatchLog")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPriceMatchLogDataTable(ds.Tables("BoDORDAVIOPriceMatchLog")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPriceStaleLog")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPriceStaleLogDataTable(ds.Tables("BoDORDAVIOPriceStaleLog")))
            End If
            If (Not (ds.Tables("BoDORDAVIOShariahReClassTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOShariahReClassTrnDataTable(ds.Tables("BoDORDAVIOShariahReClassTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOShariahReClassUploadPdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOShariahReClassUploadPdfDataTable(ds.Tables("BoDORDAVIOShariahReClassUploadPdf")))
            End If
            If (Not (ds.Tables("MaxCycleSeq")) Is Nothing) Then
                MyBase.Tables.Add(New MaxCycleSeqDataTable(ds.Tables("MaxCycleSeq")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBizDateHst")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBizDateHstDataTable(ds.Tables("aaDORDAVIOBizDateHst")))
            End If
            If (Not (ds.Tables("aaDORDAVIOPriceUploadSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOPriceUploadSdfDataTable(ds.Tables("aaDORDAVIOPriceUploadSdf")))
            End If
            If (Not (ds.Tables("aaDORDAVIORunningNoPrefSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIORunningNoPrefSdfDataTable(ds.Tables("aaDORDAVIORunningNoPrefSdf")))
            End If
            If (Not (ds.Tables("pBoAAASODEODAdHocSdf")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAASODEODAdHocSdfDataTable(ds.Tables("pBoAAASODEODAdHocSdf")))
            End If
            If (Not (ds.Tables("sp_EODPriceMatchingCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EODPriceMatchingCheckDataTable(ds.Tables("sp_EODPriceMatchingCheck")))
            End If
            If (Not (ds.Tables("sp_EODPriceStaleCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EODPriceStaleCheckDataTable(ds.Tables("sp_EODPriceStaleCheck")))
            End If
            If (Not (ds.Tables("sp_GetCycleInfoByCycleRootScriptID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetCycleInfoByCycleRootScriptIDDataTable(ds.Tables("sp_GetCycleInfoByCycleRootScriptID")))
            End If
            If (Not (ds.Tables("sp_GetCycleScriptListByCycleRootScriptID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetCycleScriptListByCycleRootScriptIDDataTable(ds.Tables("sp_GetCycleScriptListByCycleRootScriptID")))
            End If
            If (Not (ds.Tables("sp_InsIntotmpNorrotorCIMBHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsIntotmpNorrotorCIMBHstDataTable(ds.Tables("sp_InsIntotmpNorrotorCIMBHst")))
            End If
            If (Not (ds.Tables("sp_InsIntotmpNorrotorDeutHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsIntotmpNorrotorDeutHstDataTable(ds.Tables("sp_InsIntotmpNorrotorDeutHst")))
            End If
            If (Not (ds.Tables("sp_RollExchange")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RollExchangeDataTable(ds.Tables("sp_RollExchange")))
            End If
            If (Not (ds.Tables("sp_SYSAdvanceRollTBCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_SYSAdvanceRollTBCheckDataTable(ds.Tables("sp_SYSAdvanceRollTBCheck")))
            End If
            If (Not (ds.Tables("sp_UpdFrmtmpNorrotorCIMBHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmtmpNorrotorCIMBHstDataTable(ds.Tables("sp_UpdFrmtmpNorrotorCIMBHst")))
            End If
            If (Not (ds.Tables("sp_UpdFrmtmpNorrotorDeutHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmtmpNorrotorDeutHstDataTable(ds.Tables("sp_UpdFrmtmpNorrotorDeutHst")))
            End If
            If (Not (ds.Tables("sp_BulkBondWebDP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkBondWebDPDataTable(ds.Tables("sp_BulkBondWebDP")))
            End If
            If (Not (ds.Tables("sp_BulkBursaPriceOUD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkBursaPriceOUDDataTable(ds.Tables("sp_BulkBursaPriceOUD")))
            End If
            If (Not (ds.Tables("sp_BulkCurrencyOUD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkCurrencyOUDDataTable(ds.Tables("sp_BulkCurrencyOUD")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBernamaEquitiesPriceDRANEZA")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable(ds.Tables("sp_BulkInsertBernamaEquitiesPriceDRANEZA")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBernamaEquitiesPriceIVCAP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable(ds.Tables("sp_BulkInsertBernamaEquitiesPriceIVCAP")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBernamaEquitiesPriceTORVATOR")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable(ds.Tables("sp_BulkInsertBernamaEquitiesPriceTORVATOR")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBondWebPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBondWebPriceDataTable(ds.Tables("sp_BulkInsertBondWebPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBondWebPriceA")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBondWebPriceADataTable(ds.Tables("sp_BulkInsertBondWebPriceA")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBondWebPriceCP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBondWebPriceCPDataTable(ds.Tables("sp_BulkInsertBondWebPriceCP")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBursaCorpEvt")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBursaCorpEvtDataTable(ds.Tables("sp_BulkInsertBursaCorpEvt")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBursaStationIndices")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBursaStationIndicesDataTable(ds.Tables("sp_BulkInsertBursaStationIndices")))
            End If
            If (Not (ds.Tables("sp_BulkInsertBursaStationPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertBursaStationPriceDataTable(ds.Tables("sp_BulkInsertBursaStationPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertFCAMCapIQPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertFCAMCapIQPriceDataTable(ds.Tables("sp_BulkInsertFCAMCapIQPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertHLEquitiesPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertHLEquitiesPriceDataTable(ds.Tables("sp_BulkInsertHLEquitiesPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertN2NEquitiesPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertN2NEquitiesPriceDataTable(ds.Tables("sp_BulkInsertN2NEquitiesPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertNextView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertNextViewDataTable(ds.Tables("sp_BulkInsertNextView")))
            End If
            If (Not (ds.Tables("sp_BulkInsertNextViewIndicesSTMB")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertNextViewIndicesSTMBDataTable(ds.Tables("sp_BulkInsertNextViewIndicesSTMB")))
            End If
            If (Not (ds.Tables("sp_BulkInsertPriceDP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertPriceDPDataTable(ds.Tables("sp_BulkInsertPriceDP")))
            End If
            If (Not (ds.Tables("sp_BulkInsertTORVATOR_SCBPrice")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertTORVATOR_SCBPriceDataTable(ds.Tables("sp_BulkInsertTORVATOR_SCBPrice")))
            End If
            If (Not (ds.Tables("sp_BulkInsertUpdateRatingBondWeb")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BulkInsertUpdateRatingBondWebDataTable(ds.Tables("sp_BulkInsertUpdateRatingBondWeb")))
            End If
            If (Not (ds.Tables("sp_InsMissingSectorsfrmBPAMERS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsMissingSectorsfrmBPAMERSDataTable(ds.Tables("sp_InsMissingSectorsfrmBPAMERS")))
            End If
            If (Not (ds.Tables("sp_InsMissingStkExchfrmTmpSecSdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsMissingStkExchfrmTmpSecSdfDataTable(ds.Tables("sp_InsMissingStkExchfrmTmpSecSdf")))
            End If
            If (Not (ds.Tables("sp_InsPricefrmBPAMERP")) Is Nothing) Then
                MyBase.Tables.Add(New sp_InsPricefrmBPAMERPDataTable(ds.Tables("sp_InsPricefrmBPAMERP")))
            End If
            If (Not (ds.Tables("sp_UpdFrmTmpNorrotorXenosCore")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmTmpNorrotorXenosCoreDataTable(ds.Tables("sp_UpdFrmTmpNorrotorXenosCore")))
            End If
            If (Not (ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmTmpNorrotorXenosFAMDataTable(ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM")))
            End If
            If (Not (ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM_FWD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable(ds.Tables("sp_UpdFrmTmpNorrotorXenosFAM_FWD")))
            End If
            If (Not (ds.Tables("sp_UpdaaBndSecPdffrmBPAMERS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaBndSecPdffrmBPAMERSDataTable(ds.Tables("sp_UpdaaBndSecPdffrmBPAMERS")))
            End If
            If (Not (ds.Tables("sp_UpdaaBndSecPdffromTmpSecSdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaBndSecPdffromTmpSecSdfDataTable(ds.Tables("sp_UpdaaBndSecPdffromTmpSecSdf")))
            End If
            If (Not (ds.Tables("sp_UpdaaDORDAVIOSecSdffrmBPAMERS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable(ds.Tables("sp_UpdaaDORDAVIOSecSdffrmBPAMERS")))
            End If
            If (Not (ds.Tables("sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable(ds.Tables("sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf")))
            End If
            If (Not (ds.Tables("sp_UpdaaEqtSecPdffrmTmpSecPdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable(ds.Tables("sp_UpdaaEqtSecPdffrmTmpSecPdf")))
            End If
            If (Not (ds.Tables("sp_UpdateIssueSize2aaDORDAVIOSecuritySdf")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable(ds.Tables("sp_UpdateIssueSize2aaDORDAVIOSecuritySdf")))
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
        Me.tableBoAAASODEODAdHocSdf = CType(MyBase.Tables("BoAAASODEODAdHocSdf"),BoAAASODEODAdHocSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAASODEODAdHocSdf) Is Nothing) Then
                Me.tableBoAAASODEODAdHocSdf.InitVars
            End If
        End If
        Me.tableBoAAASODEODProcessTypeSdf = CType(MyBase.Tables("BoAAASODEODProcessTypeSdf"),BoAAASODEODProcessTypeSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAASODEODProcessTypeSdf) Is Nothing) Then
                Me.tableBoAAASODEODProcessTypeSdf.InitVars
            End If
        End If
        Me.tableBoAAASODEODSdf = CType(MyBase.Tables("BoAAASODEODSdf"),BoAAASODEODSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAASODEODSdf) Is Nothing) Then
                Me.tableBoAAASODEODSdf.InitVars
            End If
        End If
        Me.tableBoAAAUTPriceUploadSdf = CType(MyBase.Tables("BoAAAUTPriceUploadSdf"),BoAAAUTPriceUploadSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUTPriceUploadSdf) Is Nothing) Then
                Me.tableBoAAAUTPriceUploadSdf.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPriceMatchLog = CType(MyBase.Tables("BoDORDAVIOPriceMatchLog"),BoDORDAVIOPriceMatchLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPriceMatchLog) Is Nothing) Then
                Me.tableBoDORDAVIOPriceMatchLog.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPriceStaleLog = CType(MyBase.Tables("BoDORDAVIOPriceStaleLog"),BoDORDAVIOPriceStaleLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPriceStaleLog) Is Nothing) Then
                Me.tableBoDORDAVIOPriceStaleLog.InitVars
            End If
        End If
        Me.tableBoDORDAVIOShariahReClassTrn = CType(MyBase.Tables("BoDORDAVIOShariahReClassTrn"),BoDORDAVIOShariahReClassTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOShariahReClassTrn) Is Nothing) Then
                Me.tableBoDORDAVIOShariahReClassTrn.InitVars
            End If
        End If
        Me.tableBoDORDAVIOShariahReClassUploadPdf = CType(MyBase.Tables("BoDORDAVIOShariahReClassUploadPdf"),BoDORDAVIOShariahReClassUploadPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOShariahReClassUploadPdf) Is Nothing) Then
                Me.tableBoDORDAVIOShariahReClassUploadPdf.InitVars
            End If
        End If
        Me.tableMaxCycleSeq = CType(MyBase.Tables("MaxCycleSeq"),MaxCycleSeqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaxCycleSeq) Is Nothing) Then
                Me.tableMaxCycleSeq.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBizDateHst = CType(MyBase.Tables("aaDORDAVIOBizDateHst"),aaDORDAVIOBizDateHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBizDateHst) Is Nothing) Then
                Me.tableaaDORDAVIOBizDateHst.InitVars
            End If
        End If
        Me.tableaaDORDAVIOPriceUploadSdf = CType(MyBase.Tables("aaDORDAVIOPriceUploadSdf"),aaDORDAVIOPriceUploadSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOPriceUploadSdf) Is Nothing) Then
                Me.tableaaDORDAVIOPriceUploadSdf.InitVars
            End If
        End If
        Me.tableaaDORDAVIORunningNoPrefSdf = CType(MyBase.Tables("aaDORDAVIORunningNoPrefSdf"),aaDORDAVIORunningNoPrefSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIORunningNoPrefSdf) Is Nothing) Then
                Me.tableaaDORDAVIORunningNoPrefSdf.InitVars
            End If
        End If
        Me.tablepBoAAASODEODAdHocSdf = CType(MyBase.Tables("pBoAAASODEODAdHocSdf"),pBoAAASODEODAdHocSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAASODEODAdHocSdf) Is Nothing) Then
                Me.tablepBoAAASODEODAdHocSdf.InitVars
            End If
        End If
        Me.tablesp_EODPriceMatchingCheck = CType(MyBase.Tables("sp_EODPriceMatchingCheck"),sp_EODPriceMatchingCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EODPriceMatchingCheck) Is Nothing) Then
                Me.tablesp_EODPriceMatchingCheck.InitVars
            End If
        End If
        Me.tablesp_EODPriceStaleCheck = CType(MyBase.Tables("sp_EODPriceStaleCheck"),sp_EODPriceStaleCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EODPriceStaleCheck) Is Nothing) Then
                Me.tablesp_EODPriceStaleCheck.InitVars
            End If
        End If
        Me.tablesp_GetCycleInfoByCycleRootScriptID = CType(MyBase.Tables("sp_GetCycleInfoByCycleRootScriptID"),sp_GetCycleInfoByCycleRootScriptIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetCycleInfoByCycleRootScriptID) Is Nothing) Then
                Me.tablesp_GetCycleInfoByCycleRootScriptID.InitVars
            End If
        End If
        Me.tablesp_GetCycleScriptListByCycleRootScriptID = CType(MyBase.Tables("sp_GetCycleScriptListByCycleRootScriptID"),sp_GetCycleScriptListByCycleRootScriptIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetCycleScriptListByCycleRootScriptID) Is Nothing) Then
                Me.tablesp_GetCycleScriptListByCycleRootScriptID.InitVars
            End If
        End If
        Me.tablesp_InsIntotmpNorrotorCIMBHst = CType(MyBase.Tables("sp_InsIntotmpNorrotorCIMBHst"),sp_InsIntotmpNorrotorCIMBHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_InsIntotmpNorrotorCIMBHst) Is Nothing) Then
                Me.tablesp_InsIntotmpNorrotorCIMBHst.InitVars
            End If
        End If
        Me.tablesp_InsIntotmpNorrotorDeutHst = CType(MyBase.Tables("sp_InsIntotmpNorrotorDeutHst"),sp_InsIntotmpNorrotorDeutHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_InsIntotmpNorrotorDeutHst) Is Nothing) Then
                Me.tablesp_InsIntotmpNorrotorDeutHst.InitVars
            End If
        End If
        Me.tablesp_RollExchange = CType(MyBase.Tables("sp_RollExchange"),sp_RollExchangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RollExchange) Is Nothing) Then
                Me.tablesp_RollExchange.InitVars
            End If
        End If
        Me.tablesp_SYSAdvanceRollTBCheck = CType(MyBase.Tables("sp_SYSAdvanceRollTBCheck"),sp_SYSAdvanceRollTBCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_SYSAdvanceRollTBCheck) Is Nothing) Then
                Me.tablesp_SYSAdvanceRollTBCheck.InitVars
            End If
        End If
        Me.tablesp_UpdFrmtmpNorrotorCIMBHst = CType(MyBase.Tables("sp_UpdFrmtmpNorrotorCIMBHst"),sp_UpdFrmtmpNorrotorCIMBHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdFrmtmpNorrotorCIMBHst) Is Nothing) Then
                Me.tablesp_UpdFrmtmpNorrotorCIMBHst.InitVars
            End If
        End If
        Me.tablesp_UpdFrmtmpNorrotorDeutHst = CType(MyBase.Tables("sp_UpdFrmtmpNorrotorDeutHst"),sp_UpdFrmtmpNorrotorDeutHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdFrmtmpNorrotorDeutHst) Is Nothing) Then
                Me.tablesp_UpdFrmtmpNorrotorDeutHst.InitVars
            End If
        End If
        Me.tablesp_BulkBondWebDP = CType(MyBase.Tables("sp_BulkBondWebDP"),sp_BulkBondWebDPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkBondWebDP) Is Nothing) Then
                Me.tablesp_BulkBondWebDP.InitVars
            End If
        End If
        Me.tablesp_BulkBursaPriceOUD = CType(MyBase.Tables("sp_BulkBursaPriceOUD"),sp_BulkBursaPriceOUDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkBursaPriceOUD) Is Nothing) Then
                Me.tablesp_BulkBursaPriceOUD.InitVars
            End If
        End If
        Me.tablesp_BulkCurrencyOUD = CType(MyBase.Tables("sp_BulkCurrencyOUD"),sp_BulkCurrencyOUDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkCurrencyOUD) Is Nothing) Then
                Me.tablesp_BulkCurrencyOUD.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA = CType(MyBase.Tables("sp_BulkInsertBernamaEquitiesPriceDRANEZA"),sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA) Is Nothing) Then
                Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP = CType(MyBase.Tables("sp_BulkInsertBernamaEquitiesPriceIVCAP"),sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP) Is Nothing) Then
                Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR = CType(MyBase.Tables("sp_BulkInsertBernamaEquitiesPriceTORVATOR"),sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR) Is Nothing) Then
                Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBondWebPrice = CType(MyBase.Tables("sp_BulkInsertBondWebPrice"),sp_BulkInsertBondWebPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBondWebPrice) Is Nothing) Then
                Me.tablesp_BulkInsertBondWebPrice.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBondWebPriceA = CType(MyBase.Tables("sp_BulkInsertBondWebPriceA"),sp_BulkInsertBondWebPriceADataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBondWebPriceA) Is Nothing) Then
                Me.tablesp_BulkInsertBondWebPriceA.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBondWebPriceCP = CType(MyBase.Tables("sp_BulkInsertBondWebPriceCP"),sp_BulkInsertBondWebPriceCPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBondWebPriceCP) Is Nothing) Then
                Me.tablesp_BulkInsertBondWebPriceCP.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBursaCorpEvt = CType(MyBase.Tables("sp_BulkInsertBursaCorpEvt"),sp_BulkInsertBursaCorpEvtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBursaCorpEvt) Is Nothing) Then
                Me.tablesp_BulkInsertBursaCorpEvt.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBursaStationIndices = CType(MyBase.Tables("sp_BulkInsertBursaStationIndices"),sp_BulkInsertBursaStationIndicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBursaStationIndices) Is Nothing) Then
                Me.tablesp_BulkInsertBursaStationIndices.InitVars
            End If
        End If
        Me.tablesp_BulkInsertBursaStationPrice = CType(MyBase.Tables("sp_BulkInsertBursaStationPrice"),sp_BulkInsertBursaStationPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertBursaStationPrice) Is Nothing) Then
                Me.tablesp_BulkInsertBursaStationPrice.InitVars
            End If
        End If
        Me.tablesp_BulkInsertFCAMCapIQPrice = CType(MyBase.Tables("sp_BulkInsertFCAMCapIQPrice"),sp_BulkInsertFCAMCapIQPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertFCAMCapIQPrice) Is Nothing) Then
                Me.tablesp_BulkInsertFCAMCapIQPrice.InitVars
            End If
        End If
        Me.tablesp_BulkInsertHLEquitiesPrice = CType(MyBase.Tables("sp_BulkInsertHLEquitiesPrice"),sp_BulkInsertHLEquitiesPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertHLEquitiesPrice) Is Nothing) Then
                Me.tablesp_BulkInsertHLEquitiesPrice.InitVars
            End If
        End If
        Me.tablesp_BulkInsertN2NEquitiesPrice = CType(MyBase.Tables("sp_BulkInsertN2NEquitiesPrice"),sp_BulkInsertN2NEquitiesPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertN2NEquitiesPrice) Is Nothing) Then
                Me.tablesp_BulkInsertN2NEquitiesPrice.InitVars
            End If
        End If
        Me.tablesp_BulkInsertNextView = CType(MyBase.Tables("sp_BulkInsertNextView"),sp_BulkInsertNextViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertNextView) Is Nothing) Then
                Me.tablesp_BulkInsertNextView.InitVars
            End If
        End If
        Me.tablesp_BulkInsertNextViewIndicesSTMB = CType(MyBase.Tables("sp_BulkInsertNextViewIndicesSTMB"),sp_BulkInsertNextViewIndicesSTMBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertNextViewIndicesSTMB) Is Nothing) Then
                Me.tablesp_BulkInsertNextViewIndicesSTMB.InitVars
            End If
        End If
        Me.tablesp_BulkInsertPriceDP = CType(MyBase.Tables("sp_BulkInsertPriceDP"),sp_BulkInsertPriceDPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertPriceDP) Is Nothing) Then
                Me.tablesp_BulkInsertPriceDP.InitVars
            End If
        End If
        Me.tablesp_BulkInsertTORVATOR_SCBPrice = CType(MyBase.Tables("sp_BulkInsertTORVATOR_SCBPrice"),sp_BulkInsertTORVATOR_SCBPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertTORVATOR_SCBPrice) Is Nothing) Then
                Me.tablesp_BulkInsertTORVATOR_SCBPrice.InitVars
            End If
        End If
        Me.tablesp_BulkInsertUpdateRatingBondWeb = CType(MyBase.Tables("sp_BulkInsertUpdateRatingBondWeb"),sp_BulkInsertUpdateRatingBondWebDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BulkInsertUpdateRatingBondWeb) Is Nothing) Then
                Me.tablesp_BulkInsertUpdateRatingBondWeb.InitVars
            End If
        End If
        Me.tablesp_InsMissingSectorsfrmBPAMERS = CType(MyBase.Tables("sp_InsMissingSectorsfrmBPAMERS"),sp_InsMissingSectorsfrmBPAMERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_InsMissingSectorsfrmBPAMERS) Is Nothing) Then
                Me.tablesp_InsMissingSectorsfrmBPAMERS.InitVars
            End If
        End If
        Me.tablesp_InsMissingStkExchfrmTmpSecSdf = CType(MyBase.Tables("sp_InsMissingStkExchfrmTmpSecSdf"),sp_InsMissingStkExchfrmTmpSecSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_InsMissingStkExchfrmTmpSecSdf) Is Nothing) Then
                Me.tablesp_InsMissingStkExchfrmTmpSecSdf.InitVars
            End If
        End If
        Me.tablesp_InsPricefrmBPAMERP = CType(MyBase.Tables("sp_InsPricefrmBPAMERP"),sp_InsPricefrmBPAMERPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_InsPricefrmBPAMERP) Is Nothing) Then
                Me.tablesp_InsPricefrmBPAMERP.InitVars
            End If
        End If
        Me.tablesp_UpdFrmTmpNorrotorXenosCore = CType(MyBase.Tables("sp_UpdFrmTmpNorrotorXenosCore"),sp_UpdFrmTmpNorrotorXenosCoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdFrmTmpNorrotorXenosCore) Is Nothing) Then
                Me.tablesp_UpdFrmTmpNorrotorXenosCore.InitVars
            End If
        End If
        Me.tablesp_UpdFrmTmpNorrotorXenosFAM = CType(MyBase.Tables("sp_UpdFrmTmpNorrotorXenosFAM"),sp_UpdFrmTmpNorrotorXenosFAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdFrmTmpNorrotorXenosFAM) Is Nothing) Then
                Me.tablesp_UpdFrmTmpNorrotorXenosFAM.InitVars
            End If
        End If
        Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD = CType(MyBase.Tables("sp_UpdFrmTmpNorrotorXenosFAM_FWD"),sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD) Is Nothing) Then
                Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD.InitVars
            End If
        End If
        Me.tablesp_UpdaaBndSecPdffrmBPAMERS = CType(MyBase.Tables("sp_UpdaaBndSecPdffrmBPAMERS"),sp_UpdaaBndSecPdffrmBPAMERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdaaBndSecPdffrmBPAMERS) Is Nothing) Then
                Me.tablesp_UpdaaBndSecPdffrmBPAMERS.InitVars
            End If
        End If
        Me.tablesp_UpdaaBndSecPdffromTmpSecSdf = CType(MyBase.Tables("sp_UpdaaBndSecPdffromTmpSecSdf"),sp_UpdaaBndSecPdffromTmpSecSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdaaBndSecPdffromTmpSecSdf) Is Nothing) Then
                Me.tablesp_UpdaaBndSecPdffromTmpSecSdf.InitVars
            End If
        End If
        Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS = CType(MyBase.Tables("sp_UpdaaDORDAVIOSecSdffrmBPAMERS"),sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS) Is Nothing) Then
                Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS.InitVars
            End If
        End If
        Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf = CType(MyBase.Tables("sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf"),sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf) Is Nothing) Then
                Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf.InitVars
            End If
        End If
        Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf = CType(MyBase.Tables("sp_UpdaaEqtSecPdffrmTmpSecPdf"),sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf) Is Nothing) Then
                Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf.InitVars
            End If
        End If
        Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf = CType(MyBase.Tables("sp_UpdateIssueSize2aaDORDAVIOSecuritySdf"),sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf) Is Nothing) Then
                Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSDFSODEOD"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSDFSODEOD.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBoAAASODEODAdHocSdf = New BoAAASODEODAdHocSdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAASODEODAdHocSdf)
        Me.tableBoAAASODEODProcessTypeSdf = New BoAAASODEODProcessTypeSdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAASODEODProcessTypeSdf)
        Me.tableBoAAASODEODSdf = New BoAAASODEODSdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAASODEODSdf)
        Me.tableBoAAAUTPriceUploadSdf = New BoAAAUTPriceUploadSdfDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUTPriceUploadSdf)
        Me.tableBoDORDAVIOPriceMatchLog = New BoDORDAVIOPriceMatchLogDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOPriceMatchLog)
        Me.tableBoDORDAVIOPriceStaleLog = New BoDORDAVIOPriceStaleLogDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOPriceStaleLog)
        Me.tableBoDORDAVIOShariahReClassTrn = New BoDORDAVIOShariahReClassTrnDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOShariahReClassTrn)
        Me.tableBoDORDAVIOShariahReClassUploadPdf = New BoDORDAVIOShariahReClassUploadPdfDataTable()
        MyBase.Tables.Add(Me.tableBoDORDAVIOShariahReClassUploadPdf)
        Me.tableMaxCycleSeq = New MaxCycleSeqDataTable()
        MyBase.Tables.Add(Me.tableMaxCycleSeq)
        Me.tableaaDORDAVIOBizDateHst = New aaDORDAVIOBizDateHstDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOBizDateHst)
        Me.tableaaDORDAVIOPriceUploadSdf = New aaDORDAVIOPriceUploadSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOPriceUploadSdf)
        Me.tableaaDORDAVIORunningNoPrefSdf = New aaDORDAVIORunningNoPrefSdfDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIORunningNoPrefSdf)
        Me.tablepBoAAASODEODAdHocSdf = New pBoAAASODEODAdHocSdfDataTable()
        MyBase.Tables.Add(Me.tablepBoAAASODEODAdHocSdf)
        Me.tablesp_EODPriceMatchingCheck = New sp_EODPriceMatchingCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_EODPriceMatchingCheck)
        Me.tablesp_EODPriceStaleCheck = New sp_EODPriceStaleCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_EODPriceStaleCheck)
        Me.tablesp_GetCycleInfoByCycleRootScriptID = New sp_GetCycleInfoByCycleRootScriptIDDataTable()
        MyBase.Tables.Add(Me.tablesp_GetCycleInfoByCycleRootScriptID)
        Me.tablesp_GetCycleScriptListByCycleRootScriptID = New sp_GetCycleScriptListByCycleRootScriptIDDataTable()
        MyBase.Tables.Add(Me.tablesp_GetCycleScriptListByCycleRootScriptID)
        Me.tablesp_InsIntotmpNorrotorCIMBHst = New sp_InsIntotmpNorrotorCIMBHstDataTable()
        MyBase.Tables.Add(Me.tablesp_InsIntotmpNorrotorCIMBHst)
        Me.tablesp_InsIntotmpNorrotorDeutHst = New sp_InsIntotmpNorrotorDeutHstDataTable()
        MyBase.Tables.Add(Me.tablesp_InsIntotmpNorrotorDeutHst)
        Me.tablesp_RollExchange = New sp_RollExchangeDataTable()
        MyBase.Tables.Add(Me.tablesp_RollExchange)
        Me.tablesp_SYSAdvanceRollTBCheck = New sp_SYSAdvanceRollTBCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_SYSAdvanceRollTBCheck)
        Me.tablesp_UpdFrmtmpNorrotorCIMBHst = New sp_UpdFrmtmpNorrotorCIMBHstDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdFrmtmpNorrotorCIMBHst)
        Me.tablesp_UpdFrmtmpNorrotorDeutHst = New sp_UpdFrmtmpNorrotorDeutHstDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdFrmtmpNorrotorDeutHst)
        Me.tablesp_BulkBondWebDP = New sp_BulkBondWebDPDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkBondWebDP)
        Me.tablesp_BulkBursaPriceOUD = New sp_BulkBursaPriceOUDDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkBursaPriceOUD)
        Me.tablesp_BulkCurrencyOUD = New sp_BulkCurrencyOUDDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkCurrencyOUD)
        Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA = New sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA)
        Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP = New sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP)
        Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR = New sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR)
        Me.tablesp_BulkInsertBondWebPrice = New sp_BulkInsertBondWebPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBondWebPrice)
        Me.tablesp_BulkInsertBondWebPriceA = New sp_BulkInsertBondWebPriceADataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBondWebPriceA)
        Me.tablesp_BulkInsertBondWebPriceCP = New sp_BulkInsertBondWebPriceCPDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBondWebPriceCP)
        Me.tablesp_BulkInsertBursaCorpEvt = New sp_BulkInsertBursaCorpEvtDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBursaCorpEvt)
        Me.tablesp_BulkInsertBursaStationIndices = New sp_BulkInsertBursaStationIndicesDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBursaStationIndices)
        Me.tablesp_BulkInsertBursaStationPrice = New sp_BulkInsertBursaStationPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertBursaStationPrice)
        Me.tablesp_BulkInsertFCAMCapIQPrice = New sp_BulkInsertFCAMCapIQPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertFCAMCapIQPrice)
        Me.tablesp_BulkInsertHLEquitiesPrice = New sp_BulkInsertHLEquitiesPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertHLEquitiesPrice)
        Me.tablesp_BulkInsertN2NEquitiesPrice = New sp_BulkInsertN2NEquitiesPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertN2NEquitiesPrice)
        Me.tablesp_BulkInsertNextView = New sp_BulkInsertNextViewDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertNextView)
        Me.tablesp_BulkInsertNextViewIndicesSTMB = New sp_BulkInsertNextViewIndicesSTMBDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertNextViewIndicesSTMB)
        Me.tablesp_BulkInsertPriceDP = New sp_BulkInsertPriceDPDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertPriceDP)
        Me.tablesp_BulkInsertTORVATOR_SCBPrice = New sp_BulkInsertTORVATOR_SCBPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertTORVATOR_SCBPrice)
        Me.tablesp_BulkInsertUpdateRatingBondWeb = New sp_BulkInsertUpdateRatingBondWebDataTable()
        MyBase.Tables.Add(Me.tablesp_BulkInsertUpdateRatingBondWeb)
        Me.tablesp_InsMissingSectorsfrmBPAMERS = New sp_InsMissingSectorsfrmBPAMERSDataTable()
        MyBase.Tables.Add(Me.tablesp_InsMissingSectorsfrmBPAMERS)
        Me.tablesp_InsMissingStkExchfrmTmpSecSdf = New sp_InsMissingStkExchfrmTmpSecSdfDataTable()
        MyBase.Tables.Add(Me.tablesp_InsMissingStkExchfrmTmpSecSdf)
        Me.tablesp_InsPricefrmBPAMERP = New sp_InsPricefrmBPAMERPDataTable()
        MyBase.Tables.Add(Me.tablesp_InsPricefrmBPAMERP)
        Me.tablesp_UpdFrmTmpNorrotorXenosCore = New sp_UpdFrmTmpNorrotorXenosCoreDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdFrmTmpNorrotorXenosCore)
        Me.tablesp_UpdFrmTmpNorrotorXenosFAM = New sp_UpdFrmTmpNorrotorXenosFAMDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdFrmTmpNorrotorXenosFAM)
        Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD = New sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD)
        Me.tablesp_UpdaaBndSecPdffrmBPAMERS = New sp_UpdaaBndSecPdffrmBPAMERSDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdaaBndSecPdffrmBPAMERS)
        Me.tablesp_UpdaaBndSecPdffromTmpSecSdf = New sp_UpdaaBndSecPdffromTmpSecSdfDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdaaBndSecPdffromTmpSecSdf)
        Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS = New sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS)
        Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf = New sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf)
        Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf = New sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf)
        Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf = New sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf)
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
        Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
    Partial Public Class BoAAASODEODAdHocSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAASODEODAdHocSdfRow)

        Private columnqProcessTypeID As Global.System.Data.DataColumn

        Private columnqScriptID As Global.System.Data.DataColumn

        Private columnSequence As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAASODEODAdHocSdf"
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
        Public ReadOnly Property qProcessTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProcessTypeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qScriptIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqScriptID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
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
        Public Overloads Sub AddBoAAASODEODAdHocSdfRow(ByVal row As BoAAASODEODAdHocSdfRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoAAASODEODAdHocSdfRow(ByVal qProcessTypeID As String, ByVal qScriptID As String, ByVal Sequence As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAASODEODAdHocSdfRow
            Dim rowBoAAASODEODAdHocSdfRow As BoAAASODEODAdHocSdfRow = CType(Me.NewRow,BoAAASODEODAdHocSdfRow)
            Dim columnValuesArray() As Object = New Object() {qProcessTypeID, qScriptID, Sequence, KeyInDate, KeyInBy}
            rowBoAAASODEODAdHocSdfRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAASODEODAdHocSdfRow)
            Return rowBoAAASODEODAdHocSdfRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAASODEODAdHocSdfDataTable = CType(MyBase.Clone,BoAAASODEODAdHocSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAASODEODAdHocSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqProcessTypeID = MyBase.Columns("qProcessTypeID")
            Me.columnqScriptID = MyBase.Columns("qScriptID")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqProcessTypeID = New Global.System.Data.DataColumn("qProcessTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProcessTypeID)
            Me.columnqScriptID = New Global.System.Data.DataColumn("qScriptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqScriptID)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoAAASODEODAdHocSdfRow() As BoAAASODEODAdHocSdfRow
            Return CType(Me.NewRow,BoAAASODEODAdHocSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAASODEODAdHocSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAASODEODAdHocSdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAASODEODAdHocSdfRow
        Inherits Global.System.Data.DataRow

        Private tableBoAAASODEODAdHocSdf As BoAAASODEODAdHocSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAASODEODAdHocSdf = CType(Me.Table,BoAAASODEODAdHocSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProcessTypeID() As String
            Get
                Return CType(Me(Me.tableBoAAASODEODAdHocSdf.qProcessTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASODEODAdHocSdf.qProcessTypeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qScriptID() As String
            Get
                Return CType(Me(Me.tableBoAAASODEODAdHocSdf.qScriptIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASODEODAdHocSdf.qScriptIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence() As Short
            Get
                Return CType(Me(Me.tableBoAAASODEODAdHocSdf.SequenceColumn),Short)
            End Get
            Set
                Me(Me.tableBoAAASODEODAdHocSdf.SequenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAASODEODAdHocSdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAASODEODAdHocSdf.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAASODEODAdHocSdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASODEODAdHocSdf.KeyInByColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAASODEODProcessTypeSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAASODEODProcessTypeSdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAASODEODProcessTypeSdf"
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
            Dim cln As BoAAASODEODProcessTypeSdfDataTable = CType(MyBase.Clone,BoAAASODEODProcessTypeSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAASODEODProcessTypeSdfDataTable()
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
            Return New BoAAASODEODProcessTypeSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAASODEODProcessTypeSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
            attribute2.FixedValue = "BoAAASODEODProcessTypeSdfDataTable"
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
    Partial Public Class BoAAASODEODProcessTypeSdfRow
        Inherits Global.System.Data.DataRow

        Private tableBoAAASODEODProcessTypeSdf As BoAAASODEODProcessTypeSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAASODEODProcessTypeSdf = CType(Me.Table,BoAAASODEODProcessTypeSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAASODEODSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAASODEODSdfRow)

        Private columnqScriptID As Global.System.Data.DataColumn

        Private columnScriptDesc As Global.System.Data.DataColumn

        Private columnRootScriptID As Global.System.Data.DataColumn

        Private columnSequence1 As Global.System.Data.DataColumn

        Private columnSequence2 As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnS_Value As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAASODEODSdf"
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
        Public ReadOnly Property qScriptIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqScriptID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ScriptDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScriptDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sequence1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sequence2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAASODEODSdfRow
            Get
                Return CType(Me.Rows(index),BoAAASODEODSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAASODEODSdfDataTable = CType(MyBase.Clone,BoAAASODEODSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAASODEODSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqScriptID = MyBase.Columns("qScriptID")
            Me.columnScriptDesc = MyBase.Columns("ScriptDesc")
            Me.columnRootScriptID = MyBase.Columns("RootScriptID")
            Me.columnSequence1 = MyBase.Columns("Sequence1")
            Me.columnSequence2 = MyBase.Columns("Sequence2")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnS_Value = MyBase.Columns("S_Value")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqScriptID = New Global.System.Data.DataColumn("qScriptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqScriptID)
            Me.columnScriptDesc = New Global.System.Data.DataColumn("ScriptDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScriptDesc)
            Me.columnRootScriptID = New Global.System.Data.DataColumn("RootScriptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRootScriptID)
            Me.columnSequence1 = New Global.System.Data.DataColumn("Sequence1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence1)
            Me.columnSequence2 = New Global.System.Data.DataColumn("Sequence2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence2)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnS_Value = New Global.System.Data.DataColumn("S_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Value)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAASODEODSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAASODEODSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
            attribute2.FixedValue = "BoAAASODEODSdfDataTable"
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
    Partial Public Class BoAAASODEODSdfRow
        Inherits Global.System.Data.DataRow

        Private tableBoAAASODEODSdf As BoAAASODEODSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAASODEODSdf = CType(Me.Table,BoAAASODEODSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qScriptID() As String
            Get
                Return CType(Me(Me.tableBoAAASODEODSdf.qScriptIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASODEODSdf.qScriptIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ScriptDesc() As String
            Get
                Return CType(Me(Me.tableBoAAASODEODSdf.ScriptDescColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASODEODSdf.ScriptDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence1() As Integer
            Get
                Return CType(Me(Me.tableBoAAASODEODSdf.Sequence1Column),Integer)
            End Get
            Set
                Me(Me.tableBoAAASODEODSdf.Sequence1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sequence2() As Integer
            Get
                Return CType(Me(Me.tableBoAAASODEODSdf.Sequence2Column),Integer)
            End Get
            Set
                Me(Me.tableBoAAASODEODSdf.Sequence2Column) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BoAAAUTPriceUploadSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUTPriceUploadSdfRow)

        Private columnFilePath As Global.System.Data.DataColumn

        Private columnFileName As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAUTPriceUploadSdf"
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
        Public ReadOnly Property FilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilePath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUTPriceUploadSdfRow
            Get
                Return CType(Me.Rows(index),BoAAAUTPriceUploadSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAUTPriceUploadSdfDataTable = CType(MyBase.Clone,BoAAAUTPriceUploadSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAUTPriceUploadSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFilePath = MyBase.Columns("FilePath")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFilePath = New Global.System.Data.DataColumn("FilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilePath)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAUTPriceUploadSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAUTPriceUploadSdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUTPriceUploadSdfRow
        Inherits Global.System.Data.DataRow

        Private tableBoAAAUTPriceUploadSdf As BoAAAUTPriceUploadSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUTPriceUploadSdf = CType(Me.Table,BoAAAUTPriceUploadSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FilePath() As String
            Get
                Return CType(Me(Me.tableBoAAAUTPriceUploadSdf.FilePathColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUTPriceUploadSdf.FilePathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FileName() As String
            Get
                Return CType(Me(Me.tableBoAAAUTPriceUploadSdf.FileNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUTPriceUploadSdf.FileNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUTPriceUploadSdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUTPriceUploadSdf.qFundCodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BoDORDAVIOPriceMatchLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPriceMatchLogRow)

        Private columnCheckDate As Global.System.Data.DataColumn

        Private columnqMasterID As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnEQTSource As Global.System.Data.DataColumn

        Private columnPriceCurr As Global.System.Data.DataColumn

        Private columnMatchingPrice As Global.System.Data.DataColumn

        Private columnResult As Global.System.Data.DataColumn

        Private columnCloseCycle As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOPriceMatchLog"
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
            Dim cln As BoDORDAVIOPriceMatchLogDataTable = CType(MyBase.Clone,BoDORDAVIOPriceMatchLogDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOPriceMatchLogDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCheckDate = MyBase.Columns("CheckDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnMatchingPrice = MyBase.Columns("MatchingPrice")
            Me.columnResult = MyBase.Columns("Result")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCheckDate = New Global.System.Data.DataColumn("CheckDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDate)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnEQTSource = New Global.System.Data.DataColumn("EQTSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnMatchingPrice = New Global.System.Data.DataColumn("MatchingPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchingPrice)
            Me.columnResult = New Global.System.Data.DataColumn("Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult)
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOPriceMatchLogRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOPriceMatchLogRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoDORDAVIOPriceMatchLogRow
        Inherits Global.System.Data.DataRow

        Private tableBoDORDAVIOPriceMatchLog As BoDORDAVIOPriceMatchLogDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOPriceMatchLog = CType(Me.Table,BoDORDAVIOPriceMatchLogDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BoDORDAVIOPriceStaleLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOPriceStaleLogRow)

        Private columnCheckDate As Global.System.Data.DataColumn

        Private columnqMasterID As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnPriceCurr As Global.System.Data.DataColumn

        Private columnCloseCycle As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOPriceStaleLog"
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
            Dim cln As BoDORDAVIOPriceStaleLogDataTable = CType(MyBase.Clone,BoDORDAVIOPriceStaleLogDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOPriceStaleLogDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCheckDate = MyBase.Columns("CheckDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCheckDate = New Global.System.Data.DataColumn("CheckDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDate)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOPriceStaleLogRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOPriceStaleLogRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoDORDAVIOPriceStaleLogRow
        Inherits Global.System.Data.DataRow

        Private tableBoDORDAVIOPriceStaleLog As BoDORDAVIOPriceStaleLogDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOPriceStaleLog = CType(Me.Table,BoDORDAVIOPriceStaleLogDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BoDORDAVIOShariahReClassTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOShariahReClassTrnRow)

        Private columnDate As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnSC_Index As Global.System.Data.DataColumn

        Private columnIslamic As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private column_Date As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOShariahReClassTrn"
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
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SC_IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC_Index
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
        Public ReadOnly Property _DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIOShariahReClassTrnRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIOShariahReClassTrnRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOShariahReClassTrnDataTable = CType(MyBase.Clone,BoDORDAVIOShariahReClassTrnDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOShariahReClassTrnDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDate = MyBase.Columns("Date")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnSC_Index = MyBase.Columns("SC_Index")
            Me.columnIslamic = MyBase.Columns("Islamic")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.column_Date = MyBase.Columns("_Date")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnSC_Index = New Global.System.Data.DataColumn("SC_Index", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC_Index)
            Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.column_Date = New Global.System.Data.DataColumn("_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Date)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoDORDAVIOShariahReClassTrnRow() As BoDORDAVIOShariahReClassTrnRow
            Return CType(Me.NewRow,BoDORDAVIOShariahReClassTrnRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOShariahReClassTrnRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOShariahReClassTrnRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoDORDAVIOShariahReClassTrnRow
        Inherits Global.System.Data.DataRow

        Private tableBoDORDAVIOShariahReClassTrn As BoDORDAVIOShariahReClassTrnDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOShariahReClassTrn = CType(Me.Table,BoDORDAVIOShariahReClassTrnDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassTrn.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SC_Index() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassTrn.SC_IndexColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassTrn.SC_IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Islamic() As Integer
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassTrn.IslamicColumn),Integer)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassTrn.IslamicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassTrn.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassTrn.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _Date() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassTrn._DateColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassTrn._DateColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BoDORDAVIOShariahReClassUploadPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoDORDAVIOShariahReClassUploadPdfRow)

        Private columnFilePath As Global.System.Data.DataColumn

        Private columnFileName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoDORDAVIOShariahReClassUploadPdf"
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
        Public ReadOnly Property FilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilePath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoDORDAVIOShariahReClassUploadPdfRow
            Get
                Return CType(Me.Rows(index),BoDORDAVIOShariahReClassUploadPdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoDORDAVIOShariahReClassUploadPdfDataTable = CType(MyBase.Clone,BoDORDAVIOShariahReClassUploadPdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoDORDAVIOShariahReClassUploadPdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFilePath = MyBase.Columns("FilePath")
            Me.columnFileName = MyBase.Columns("FileName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFilePath = New Global.System.Data.DataColumn("FilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilePath)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoDORDAVIOShariahReClassUploadPdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoDORDAVIOShariahReClassUploadPdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoDORDAVIOShariahReClassUploadPdfRow
        Inherits Global.System.Data.DataRow

        Private tableBoDORDAVIOShariahReClassUploadPdf As BoDORDAVIOShariahReClassUploadPdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoDORDAVIOShariahReClassUploadPdf = CType(Me.Table,BoDORDAVIOShariahReClassUploadPdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FilePath() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassUploadPdf.FilePathColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassUploadPdf.FilePathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FileName() As String
            Get
                Return CType(Me(Me.tableBoDORDAVIOShariahReClassUploadPdf.FileNameColumn),String)
            End Get
            Set
                Me(Me.tableBoDORDAVIOShariahReClassUploadPdf.FileNameColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class MaxCycleSeqDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaxCycleSeqRow)

        Private columnMaxSeq1 As Global.System.Data.DataColumn

        Private columnMaxSeq2 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MaxCycleSeq"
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
        Public ReadOnly Property MaxSeq1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSeq1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaxSeq2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSeq2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaxCycleSeqRow
            Get
                Return CType(Me.Rows(index),MaxCycleSeqRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaxCycleSeqDataTable = CType(MyBase.Clone,MaxCycleSeqDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaxCycleSeqDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMaxSeq1 = MyBase.Columns("MaxSeq1")
            Me.columnMaxSeq2 = MyBase.Columns("MaxSeq2")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMaxSeq1 = New Global.System.Data.DataColumn("MaxSeq1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSeq1)
            Me.columnMaxSeq2 = New Global.System.Data.DataColumn("MaxSeq2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSeq2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaxCycleSeqRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaxCycleSeqRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaxCycleSeqRow
        Inherits Global.System.Data.DataRow

        Private tableMaxCycleSeq As MaxCycleSeqDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaxCycleSeq = CType(Me.Table,MaxCycleSeqDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaxSeq1() As Integer
            Get
                Return CType(Me(Me.tableMaxCycleSeq.MaxSeq1Column),Integer)
            End Get
            Set
                Me(Me.tableMaxCycleSeq.MaxSeq1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaxSeq2() As Integer
            Get
                Return CType(Me(Me.tableMaxCycleSeq.MaxSeq2Column),Integer)
            End Get
            Set
                Me(Me.tableMaxCycleSeq.MaxSeq2Column) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class aaDORDAVIOBizDateHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBizDateHstRow)

        Private columnBizDateHst As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOBizDateHst"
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
        Public ReadOnly Property BizDateHstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBizDateHst
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBizDateHstRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOBizDateHstRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOBizDateHstDataTable = CType(MyBase.Clone,aaDORDAVIOBizDateHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOBizDateHstDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBizDateHst = MyBase.Columns("BizDateHst")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBizDateHst = New Global.System.Data.DataColumn("BizDateHst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizDateHst)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOBizDateHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOBizDateHstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOBizDateHstRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOBizDateHst As aaDORDAVIOBizDateHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOBizDateHst = CType(Me.Table,aaDORDAVIOBizDateHstDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BizDateHst() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBizDateHst.BizDateHstColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBizDateHst.BizDateHstColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOPriceUploadSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPriceUploadSdfRow)

        Private columnqFunctionName As Global.System.Data.DataColumn

        Private columnPath As Global.System.Data.DataColumn

        Private columnCycle As Global.System.Data.DataColumn

        Private columnProcess As Global.System.Data.DataColumn

        Private columnSequence As Global.System.Data.DataColumn

        Private columnUseFlag As Global.System.Data.DataColumn

        Private columnInactive As Global.System.Data.DataColumn

        Private columnLastUploadDate As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOPriceUploadSdf"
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
        Public ReadOnly Property qFunctionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFunctionName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcess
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPriceUploadSdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOPriceUploadSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOPriceUploadSdfDataTable = CType(MyBase.Clone,aaDORDAVIOPriceUploadSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOPriceUploadSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFunctionName = MyBase.Columns("qFunctionName")
            Me.columnPath = MyBase.Columns("Path")
            Me.columnCycle = MyBase.Columns("Cycle")
            Me.columnProcess = MyBase.Columns("Process")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnUseFlag = MyBase.Columns("UseFlag")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnLastUploadDate = MyBase.Columns("LastUploadDate")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFunctionName = New Global.System.Data.DataColumn("qFunctionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFunctionName)
            Me.columnPath = New Global.System.Data.DataColumn("Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPath)
            Me.columnCycle = New Global.System.Data.DataColumn("Cycle", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycle)
            Me.columnProcess = New Global.System.Data.DataColumn("Process", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcess)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnUseFlag = New Global.System.Data.DataColumn("UseFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseFlag)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnLastUploadDate = New Global.System.Data.DataColumn("LastUploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUploadDate)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOPriceUploadSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOPriceUploadSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
            attribute2.FixedValue = "aaDORDAVIOPriceUploadSdfDataTable"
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
    Partial Public Class aaDORDAVIOPriceUploadSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIOPriceUploadSdf As aaDORDAVIOPriceUploadSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOPriceUploadSdf = CType(Me.Table,aaDORDAVIOPriceUploadSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFunctionName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceUploadSdf.qFunctionNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceUploadSdf.qFunctionNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Path() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceUploadSdf.PathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceUploadSdf.PathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cycle() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceUploadSdf.CycleColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceUploadSdf.CycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Process() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceUploadSdf.ProcessColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceUploadSdf.ProcessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceUploadSdf.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceUploadSdf.InactiveColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class aaDORDAVIORunningNoPrefSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORunningNoPrefSdfRow)

        Private columnResetByYear As Global.System.Data.DataColumn

        Private columnFinYear As Global.System.Data.DataColumn

        Private columnCurRunNo As Global.System.Data.DataColumn

        Private columnNoOfYear As Global.System.Data.DataColumn

        Private columnResetByMth As Global.System.Data.DataColumn

        Private columnFinMth As Global.System.Data.DataColumn

        Private columnRunNoLength As Global.System.Data.DataColumn

        Private columnqPrefix As Global.System.Data.DataColumn

        Private columnPrefixSep As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIORunningNoPrefSdf"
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
        Public ReadOnly Property ResetByYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResetByYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FinYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurRunNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurRunNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NoOfYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ResetByMthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResetByMth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FinMthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinMth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RunNoLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunNoLength
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPrefix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrefixSepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefixSep
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORunningNoPrefSdfRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIORunningNoPrefSdfRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIORunningNoPrefSdfDataTable = CType(MyBase.Clone,aaDORDAVIORunningNoPrefSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIORunningNoPrefSdfDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnResetByYear = MyBase.Columns("ResetByYear")
            Me.columnFinYear = MyBase.Columns("FinYear")
            Me.columnCurRunNo = MyBase.Columns("CurRunNo")
            Me.columnNoOfYear = MyBase.Columns("NoOfYear")
            Me.columnResetByMth = MyBase.Columns("ResetByMth")
            Me.columnFinMth = MyBase.Columns("FinMth")
            Me.columnRunNoLength = MyBase.Columns("RunNoLength")
            Me.columnqPrefix = MyBase.Columns("qPrefix")
            Me.columnPrefixSep = MyBase.Columns("PrefixSep")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnResetByYear = New Global.System.Data.DataColumn("ResetByYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResetByYear)
            Me.columnFinYear = New Global.System.Data.DataColumn("FinYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinYear)
            Me.columnCurRunNo = New Global.System.Data.DataColumn("CurRunNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurRunNo)
            Me.columnNoOfYear = New Global.System.Data.DataColumn("NoOfYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfYear)
            Me.columnResetByMth = New Global.System.Data.DataColumn("ResetByMth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResetByMth)
            Me.columnFinMth = New Global.System.Data.DataColumn("FinMth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinMth)
            Me.columnRunNoLength = New Global.System.Data.DataColumn("RunNoLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunNoLength)
            Me.columnqPrefix = New Global.System.Data.DataColumn("qPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPrefix)
            Me.columnPrefixSep = New Global.System.Data.DataColumn("PrefixSep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefixSep)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIORunningNoPrefSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIORunningNoPrefSdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIORunningNoPrefSdfRow
        Inherits Global.System.Data.DataRow

        Private tableaaDORDAVIORunningNoPrefSdf As aaDORDAVIORunningNoPrefSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIORunningNoPrefSdf = CType(Me.Table,aaDORDAVIORunningNoPrefSdfDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ResetByYear() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.ResetByYearColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.ResetByYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FinYear() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.FinYearColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.FinYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CurRunNo() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.CurRunNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.CurRunNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NoOfYear() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.NoOfYearColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.NoOfYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ResetByMth() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.ResetByMthColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.ResetByMthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FinMth() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.FinMthColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.FinMthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RunNoLength() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.RunNoLengthColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.RunNoLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qPrefix() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.qPrefixColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.qPrefixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrefixSep() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORunningNoPrefSdf.PrefixSepColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORunningNoPrefSdf.PrefixSepColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAASODEODAdHocSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAASODEODAdHocSdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAASODEODAdHocSdf"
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
            Dim cln As pBoAAASODEODAdHocSdfDataTable = CType(MyBase.Clone,pBoAAASODEODAdHocSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pBoAAASODEODAdHocSdfDataTable()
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
            Return New pBoAAASODEODAdHocSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pBoAAASODEODAdHocSdfRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
            attribute2.FixedValue = "pBoAAASODEODAdHocSdfDataTable"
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
    Partial Public Class pBoAAASODEODAdHocSdfRow
        Inherits Global.System.Data.DataRow

        Private tablepBoAAASODEODAdHocSdf As pBoAAASODEODAdHocSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAASODEODAdHocSdf = CType(Me.Table,pBoAAASODEODAdHocSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_EODPriceMatchingCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EODPriceMatchingCheckRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EODPriceMatchingCheck"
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
            Dim cln As sp_EODPriceMatchingCheckDataTable = CType(MyBase.Clone,sp_EODPriceMatchingCheckDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_EODPriceMatchingCheckDataTable()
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
            Return New sp_EODPriceMatchingCheckRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_EODPriceMatchingCheckRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EODPriceMatchingCheckRow
        Inherits Global.System.Data.DataRow

        Private tablesp_EODPriceMatchingCheck As sp_EODPriceMatchingCheckDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EODPriceMatchingCheck = CType(Me.Table,sp_EODPriceMatchingCheckDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_EODPriceStaleCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EODPriceStaleCheckRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EODPriceStaleCheck"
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
            Dim cln As sp_EODPriceStaleCheckDataTable = CType(MyBase.Clone,sp_EODPriceStaleCheckDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_EODPriceStaleCheckDataTable()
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
            Return New sp_EODPriceStaleCheckRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_EODPriceStaleCheckRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EODPriceStaleCheckRow
        Inherits Global.System.Data.DataRow

        Private tablesp_EODPriceStaleCheck As sp_EODPriceStaleCheckDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EODPriceStaleCheck = CType(Me.Table,sp_EODPriceStaleCheckDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_GetCycleInfoByCycleRootScriptIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetCycleInfoByCycleRootScriptIDRow)

        Private columnBusinessDate As Global.System.Data.DataColumn

        Private columnCurSeq As Global.System.Data.DataColumn

        Private columnCurItem As Global.System.Data.DataColumn

        Private columnTotalItem As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnEODFlag As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetCycleInfoByCycleRootScriptID"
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
        Public ReadOnly Property BusinessDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurSeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurItem
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalItem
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
        Public ReadOnly Property EODFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEODFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetCycleInfoByCycleRootScriptIDRow
            Get
                Return CType(Me.Rows(index),sp_GetCycleInfoByCycleRootScriptIDRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GetCycleInfoByCycleRootScriptIDDataTable = CType(MyBase.Clone,sp_GetCycleInfoByCycleRootScriptIDDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetCycleInfoByCycleRootScriptIDDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBusinessDate = MyBase.Columns("BusinessDate")
            Me.columnCurSeq = MyBase.Columns("CurSeq")
            Me.columnCurItem = MyBase.Columns("CurItem")
            Me.columnTotalItem = MyBase.Columns("TotalItem")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnEODFlag = MyBase.Columns("EODFlag")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBusinessDate = New Global.System.Data.DataColumn("BusinessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessDate)
            Me.columnCurSeq = New Global.System.Data.DataColumn("CurSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurSeq)
            Me.columnCurItem = New Global.System.Data.DataColumn("CurItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurItem)
            Me.columnTotalItem = New Global.System.Data.DataColumn("TotalItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItem)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnEODFlag = New Global.System.Data.DataColumn("EODFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEODFlag)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetCycleInfoByCycleRootScriptIDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetCycleInfoByCycleRootScriptIDRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetCycleInfoByCycleRootScriptIDRow
        Inherits Global.System.Data.DataRow

        Private tablesp_GetCycleInfoByCycleRootScriptID As sp_GetCycleInfoByCycleRootScriptIDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetCycleInfoByCycleRootScriptID = CType(Me.Table,sp_GetCycleInfoByCycleRootScriptIDDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BusinessDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.BusinessDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.BusinessDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CurSeq() As Integer
            Get
                Return CType(Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.CurSeqColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.CurSeqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CurItem() As Integer
            Get
                Return CType(Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.CurItemColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.CurItemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalItem() As Integer
            Get
                Return CType(Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.TotalItemColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.TotalItemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EODFlag() As String
            Get
                Return CType(Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.EODFlagColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetCycleInfoByCycleRootScriptID.EODFlagColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetCycleScriptListByCycleRootScriptIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetCycleScriptListByCycleRootScriptIDRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetCycleScriptListByCycleRootScriptID"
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
            Dim cln As sp_GetCycleScriptListByCycleRootScriptIDDataTable = CType(MyBase.Clone,sp_GetCycleScriptListByCycleRootScriptIDDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetCycleScriptListByCycleRootScriptIDDataTable()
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
            Return New sp_GetCycleScriptListByCycleRootScriptIDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetCycleScriptListByCycleRootScriptIDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
            attribute2.FixedValue = "sp_GetCycleScriptListByCycleRootScriptIDDataTable"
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
    Partial Public Class sp_GetCycleScriptListByCycleRootScriptIDRow
        Inherits Global.System.Data.DataRow

        Private tablesp_GetCycleScriptListByCycleRootScriptID As sp_GetCycleScriptListByCycleRootScriptIDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetCycleScriptListByCycleRootScriptID = CType(Me.Table,sp_GetCycleScriptListByCycleRootScriptIDDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_InsIntotmpNorrotorCIMBHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_InsIntotmpNorrotorCIMBHstRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_InsIntotmpNorrotorCIMBHst"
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
            Dim cln As sp_InsIntotmpNorrotorCIMBHstDataTable = CType(MyBase.Clone,sp_InsIntotmpNorrotorCIMBHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_InsIntotmpNorrotorCIMBHstDataTable()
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
            Return New sp_InsIntotmpNorrotorCIMBHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_InsIntotmpNorrotorCIMBHstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_InsIntotmpNorrotorCIMBHstRow
        Inherits Global.System.Data.DataRow

        Private tablesp_InsIntotmpNorrotorCIMBHst As sp_InsIntotmpNorrotorCIMBHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_InsIntotmpNorrotorCIMBHst = CType(Me.Table,sp_InsIntotmpNorrotorCIMBHstDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_InsIntotmpNorrotorDeutHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_InsIntotmpNorrotorDeutHstRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_InsIntotmpNorrotorDeutHst"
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
            Dim cln As sp_InsIntotmpNorrotorDeutHstDataTable = CType(MyBase.Clone,sp_InsIntotmpNorrotorDeutHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_InsIntotmpNorrotorDeutHstDataTable()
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
            Return New sp_InsIntotmpNorrotorDeutHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_InsIntotmpNorrotorDeutHstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_InsIntotmpNorrotorDeutHstRow
        Inherits Global.System.Data.DataRow

        Private tablesp_InsIntotmpNorrotorDeutHst As sp_InsIntotmpNorrotorDeutHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_InsIntotmpNorrotorDeutHst = CType(Me.Table,sp_InsIntotmpNorrotorDeutHstDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_RollExchangeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RollExchangeRow)

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnqMasterID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_RollExchange"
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
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RollExchangeRow
            Get
                Return CType(Me.Rows(index),sp_RollExchangeRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_RollExchangeDataTable = CType(MyBase.Clone,sp_RollExchangeDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_RollExchangeDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_RollExchangeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_RollExchangeRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_RollExchangeRow
        Inherits Global.System.Data.DataRow

        Private tablesp_RollExchange As sp_RollExchangeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_RollExchange = CType(Me.Table,sp_RollExchangeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablesp_RollExchange.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RollExchange.qProductTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_RollExchange.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RollExchange.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_RollExchange.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RollExchange.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablesp_RollExchange.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_RollExchange.qMasterIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_SYSAdvanceRollTBCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SYSAdvanceRollTBCheckRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_SYSAdvanceRollTBCheck"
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
            Dim cln As sp_SYSAdvanceRollTBCheckDataTable = CType(MyBase.Clone,sp_SYSAdvanceRollTBCheckDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_SYSAdvanceRollTBCheckDataTable()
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
            Return New sp_SYSAdvanceRollTBCheckRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_SYSAdvanceRollTBCheckRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSDFSODEOD = New dsSDFSODEOD()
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
            attribute2.FixedValue = "sp_SYSAdvanceRollTBCheckDataTable"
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
    Partial Public Class sp_SYSAdvanceRollTBCheckRow
        Inherits Global.System.Data.DataRow

        Private tablesp_SYSAdvanceRollTBCheck As sp_SYSAdvanceRollTBCheckDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_SYSAdvanceRollTBCheck = CType(Me.Table,sp_SYSAdvanceRollTBCheckDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdFrmtmpNorrotorCIMBHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdFrmtmpNorrotorCIMBHstRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdFrmtmpNorrotorCIMBHst"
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
            Dim cln As sp_UpdFrmtmpNorrotorCIMBHstDataTable = CType(MyBase.Clone,sp_UpdFrmtmpNorrotorCIMBHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdFrmtmpNorrotorCIMBHstDataTable()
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
            Return New sp_UpdFrmtmpNorrotorCIMBHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdFrmtmpNorrotorCIMBHstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdFrmtmpNorrotorCIMBHstRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdFrmtmpNorrotorCIMBHst As sp_UpdFrmtmpNorrotorCIMBHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdFrmtmpNorrotorCIMBHst = CType(Me.Table,sp_UpdFrmtmpNorrotorCIMBHstDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdFrmtmpNorrotorDeutHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdFrmtmpNorrotorDeutHstRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdFrmtmpNorrotorDeutHst"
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
            Dim cln As sp_UpdFrmtmpNorrotorDeutHstDataTable = CType(MyBase.Clone,sp_UpdFrmtmpNorrotorDeutHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdFrmtmpNorrotorDeutHstDataTable()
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
            Return New sp_UpdFrmtmpNorrotorDeutHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdFrmtmpNorrotorDeutHstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdFrmtmpNorrotorDeutHstRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdFrmtmpNorrotorDeutHst As sp_UpdFrmtmpNorrotorDeutHstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdFrmtmpNorrotorDeutHst = CType(Me.Table,sp_UpdFrmtmpNorrotorDeutHstDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkBondWebDPDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkBondWebDPRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkBondWebDP"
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
            Dim cln As sp_BulkBondWebDPDataTable = CType(MyBase.Clone,sp_BulkBondWebDPDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkBondWebDPDataTable()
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
            Return New sp_BulkBondWebDPRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkBondWebDPRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkBondWebDPRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkBondWebDP As sp_BulkBondWebDPDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkBondWebDP = CType(Me.Table,sp_BulkBondWebDPDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkBursaPriceOUDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkBursaPriceOUDRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkBursaPriceOUD"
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
            Dim cln As sp_BulkBursaPriceOUDDataTable = CType(MyBase.Clone,sp_BulkBursaPriceOUDDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkBursaPriceOUDDataTable()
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
            Return New sp_BulkBursaPriceOUDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkBursaPriceOUDRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkBursaPriceOUDRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkBursaPriceOUD As sp_BulkBursaPriceOUDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkBursaPriceOUD = CType(Me.Table,sp_BulkBursaPriceOUDDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkCurrencyOUDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkCurrencyOUDRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkCurrencyOUD"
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
            Dim cln As sp_BulkCurrencyOUDDataTable = CType(MyBase.Clone,sp_BulkCurrencyOUDDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkCurrencyOUDDataTable()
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
            Return New sp_BulkCurrencyOUDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkCurrencyOUDRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkCurrencyOUDRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkCurrencyOUD As sp_BulkCurrencyOUDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkCurrencyOUD = CType(Me.Table,sp_BulkCurrencyOUDDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBernamaEquitiesPriceDRANEZARow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBernamaEquitiesPriceDRANEZA"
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
            Dim cln As sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable = CType(MyBase.Clone,sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable()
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
            Return New sp_BulkInsertBernamaEquitiesPriceDRANEZARow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBernamaEquitiesPriceDRANEZARow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBernamaEquitiesPriceDRANEZARow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBernamaEquitiesPriceDRANEZA As sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBernamaEquitiesPriceDRANEZA = CType(Me.Table,sp_BulkInsertBernamaEquitiesPriceDRANEZADataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBernamaEquitiesPriceIVCAPRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBernamaEquitiesPriceIVCAP"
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
            Dim cln As sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable = CType(MyBase.Clone,sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable()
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
            Return New sp_BulkInsertBernamaEquitiesPriceIVCAPRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBernamaEquitiesPriceIVCAPRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBernamaEquitiesPriceIVCAPRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBernamaEquitiesPriceIVCAP As sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBernamaEquitiesPriceIVCAP = CType(Me.Table,sp_BulkInsertBernamaEquitiesPriceIVCAPDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBernamaEquitiesPriceTORVATORRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBernamaEquitiesPriceTORVATOR"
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
            Dim cln As sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable = CType(MyBase.Clone,sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable()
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
            Return New sp_BulkInsertBernamaEquitiesPriceTORVATORRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBernamaEquitiesPriceTORVATORRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBernamaEquitiesPriceTORVATORRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBernamaEquitiesPriceTORVATOR As sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBernamaEquitiesPriceTORVATOR = CType(Me.Table,sp_BulkInsertBernamaEquitiesPriceTORVATORDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBondWebPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBondWebPriceRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBondWebPrice"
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
            Dim cln As sp_BulkInsertBondWebPriceDataTable = CType(MyBase.Clone,sp_BulkInsertBondWebPriceDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBondWebPriceDataTable()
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
            Return New sp_BulkInsertBondWebPriceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBondWebPriceRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBondWebPriceRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBondWebPrice As sp_BulkInsertBondWebPriceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBondWebPrice = CType(Me.Table,sp_BulkInsertBondWebPriceDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBondWebPriceADataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBondWebPriceARow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBondWebPriceA"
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
            Dim cln As sp_BulkInsertBondWebPriceADataTable = CType(MyBase.Clone,sp_BulkInsertBondWebPriceADataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBondWebPriceADataTable()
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
            Return New sp_BulkInsertBondWebPriceARow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBondWebPriceARow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBondWebPriceARow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBondWebPriceA As sp_BulkInsertBondWebPriceADataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBondWebPriceA = CType(Me.Table,sp_BulkInsertBondWebPriceADataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBondWebPriceCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBondWebPriceCPRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBondWebPriceCP"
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
            Dim cln As sp_BulkInsertBondWebPriceCPDataTable = CType(MyBase.Clone,sp_BulkInsertBondWebPriceCPDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBondWebPriceCPDataTable()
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
            Return New sp_BulkInsertBondWebPriceCPRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBondWebPriceCPRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBondWebPriceCPRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBondWebPriceCP As sp_BulkInsertBondWebPriceCPDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBondWebPriceCP = CType(Me.Table,sp_BulkInsertBondWebPriceCPDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBursaCorpEvtDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBursaCorpEvtRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBursaCorpEvt"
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
            Dim cln As sp_BulkInsertBursaCorpEvtDataTable = CType(MyBase.Clone,sp_BulkInsertBursaCorpEvtDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBursaCorpEvtDataTable()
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
            Return New sp_BulkInsertBursaCorpEvtRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBursaCorpEvtRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBursaCorpEvtRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBursaCorpEvt As sp_BulkInsertBursaCorpEvtDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBursaCorpEvt = CType(Me.Table,sp_BulkInsertBursaCorpEvtDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBursaStationIndicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBursaStationIndicesRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBursaStationIndices"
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
            Dim cln As sp_BulkInsertBursaStationIndicesDataTable = CType(MyBase.Clone,sp_BulkInsertBursaStationIndicesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBursaStationIndicesDataTable()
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
            Return New sp_BulkInsertBursaStationIndicesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBursaStationIndicesRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBursaStationIndicesRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBursaStationIndices As sp_BulkInsertBursaStationIndicesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBursaStationIndices = CType(Me.Table,sp_BulkInsertBursaStationIndicesDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertBursaStationPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertBursaStationPriceRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertBursaStationPrice"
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
            Dim cln As sp_BulkInsertBursaStationPriceDataTable = CType(MyBase.Clone,sp_BulkInsertBursaStationPriceDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertBursaStationPriceDataTable()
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
            Return New sp_BulkInsertBursaStationPriceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertBursaStationPriceRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertBursaStationPriceRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertBursaStationPrice As sp_BulkInsertBursaStationPriceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertBursaStationPrice = CType(Me.Table,sp_BulkInsertBursaStationPriceDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertFCAMCapIQPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertFCAMCapIQPriceRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertFCAMCapIQPrice"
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
            Dim cln As sp_BulkInsertFCAMCapIQPriceDataTable = CType(MyBase.Clone,sp_BulkInsertFCAMCapIQPriceDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertFCAMCapIQPriceDataTable()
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
            Return New sp_BulkInsertFCAMCapIQPriceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertFCAMCapIQPriceRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertFCAMCapIQPriceRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertFCAMCapIQPrice As sp_BulkInsertFCAMCapIQPriceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertFCAMCapIQPrice = CType(Me.Table,sp_BulkInsertFCAMCapIQPriceDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertHLEquitiesPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertHLEquitiesPriceRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertHLEquitiesPrice"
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
            Dim cln As sp_BulkInsertHLEquitiesPriceDataTable = CType(MyBase.Clone,sp_BulkInsertHLEquitiesPriceDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertHLEquitiesPriceDataTable()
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
            Return New sp_BulkInsertHLEquitiesPriceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertHLEquitiesPriceRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertHLEquitiesPriceRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertHLEquitiesPrice As sp_BulkInsertHLEquitiesPriceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertHLEquitiesPrice = CType(Me.Table,sp_BulkInsertHLEquitiesPriceDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertN2NEquitiesPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertN2NEquitiesPriceRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertN2NEquitiesPrice"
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
            Dim cln As sp_BulkInsertN2NEquitiesPriceDataTable = CType(MyBase.Clone,sp_BulkInsertN2NEquitiesPriceDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertN2NEquitiesPriceDataTable()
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
            Return New sp_BulkInsertN2NEquitiesPriceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertN2NEquitiesPriceRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertN2NEquitiesPriceRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertN2NEquitiesPrice As sp_BulkInsertN2NEquitiesPriceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertN2NEquitiesPrice = CType(Me.Table,sp_BulkInsertN2NEquitiesPriceDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertNextViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertNextViewRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertNextView"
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
            Dim cln As sp_BulkInsertNextViewDataTable = CType(MyBase.Clone,sp_BulkInsertNextViewDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertNextViewDataTable()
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
            Return New sp_BulkInsertNextViewRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertNextViewRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertNextViewRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertNextView As sp_BulkInsertNextViewDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertNextView = CType(Me.Table,sp_BulkInsertNextViewDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertNextViewIndicesSTMBDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertNextViewIndicesSTMBRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertNextViewIndicesSTMB"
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
            Dim cln As sp_BulkInsertNextViewIndicesSTMBDataTable = CType(MyBase.Clone,sp_BulkInsertNextViewIndicesSTMBDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertNextViewIndicesSTMBDataTable()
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
            Return New sp_BulkInsertNextViewIndicesSTMBRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertNextViewIndicesSTMBRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertNextViewIndicesSTMBRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertNextViewIndicesSTMB As sp_BulkInsertNextViewIndicesSTMBDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertNextViewIndicesSTMB = CType(Me.Table,sp_BulkInsertNextViewIndicesSTMBDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertPriceDPDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertPriceDPRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertPriceDP"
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
            Dim cln As sp_BulkInsertPriceDPDataTable = CType(MyBase.Clone,sp_BulkInsertPriceDPDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertPriceDPDataTable()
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
            Return New sp_BulkInsertPriceDPRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertPriceDPRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertPriceDPRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertPriceDP As sp_BulkInsertPriceDPDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertPriceDP = CType(Me.Table,sp_BulkInsertPriceDPDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertTORVATOR_SCBPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertTORVATOR_SCBPriceRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertTORVATOR_SCBPrice"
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
            Dim cln As sp_BulkInsertTORVATOR_SCBPriceDataTable = CType(MyBase.Clone,sp_BulkInsertTORVATOR_SCBPriceDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertTORVATOR_SCBPriceDataTable()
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
            Return New sp_BulkInsertTORVATOR_SCBPriceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertTORVATOR_SCBPriceRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertTORVATOR_SCBPriceRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertTORVATOR_SCBPrice As sp_BulkInsertTORVATOR_SCBPriceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertTORVATOR_SCBPrice = CType(Me.Table,sp_BulkInsertTORVATOR_SCBPriceDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_BulkInsertUpdateRatingBondWebDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_BulkInsertUpdateRatingBondWebRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_BulkInsertUpdateRatingBondWeb"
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
            Dim cln As sp_BulkInsertUpdateRatingBondWebDataTable = CType(MyBase.Clone,sp_BulkInsertUpdateRatingBondWebDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_BulkInsertUpdateRatingBondWebDataTable()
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
            Return New sp_BulkInsertUpdateRatingBondWebRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_BulkInsertUpdateRatingBondWebRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BulkInsertUpdateRatingBondWebRow
        Inherits Global.System.Data.DataRow

        Private tablesp_BulkInsertUpdateRatingBondWeb As sp_BulkInsertUpdateRatingBondWebDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BulkInsertUpdateRatingBondWeb = CType(Me.Table,sp_BulkInsertUpdateRatingBondWebDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_InsMissingSectorsfrmBPAMERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_InsMissingSectorsfrmBPAMERSRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_InsMissingSectorsfrmBPAMERS"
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
            Dim cln As sp_InsMissingSectorsfrmBPAMERSDataTable = CType(MyBase.Clone,sp_InsMissingSectorsfrmBPAMERSDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_InsMissingSectorsfrmBPAMERSDataTable()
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
            Return New sp_InsMissingSectorsfrmBPAMERSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_InsMissingSectorsfrmBPAMERSRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_InsMissingSectorsfrmBPAMERSRow
        Inherits Global.System.Data.DataRow

        Private tablesp_InsMissingSectorsfrmBPAMERS As sp_InsMissingSectorsfrmBPAMERSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_InsMissingSectorsfrmBPAMERS = CType(Me.Table,sp_InsMissingSectorsfrmBPAMERSDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_InsMissingStkExchfrmTmpSecSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_InsMissingStkExchfrmTmpSecSdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_InsMissingStkExchfrmTmpSecSdf"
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
            Dim cln As sp_InsMissingStkExchfrmTmpSecSdfDataTable = CType(MyBase.Clone,sp_InsMissingStkExchfrmTmpSecSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_InsMissingStkExchfrmTmpSecSdfDataTable()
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
            Return New sp_InsMissingStkExchfrmTmpSecSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_InsMissingStkExchfrmTmpSecSdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_InsMissingStkExchfrmTmpSecSdfRow
        Inherits Global.System.Data.DataRow

        Private tablesp_InsMissingStkExchfrmTmpSecSdf As sp_InsMissingStkExchfrmTmpSecSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_InsMissingStkExchfrmTmpSecSdf = CType(Me.Table,sp_InsMissingStkExchfrmTmpSecSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_InsPricefrmBPAMERPDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_InsPricefrmBPAMERPRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_InsPricefrmBPAMERP"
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
            Dim cln As sp_InsPricefrmBPAMERPDataTable = CType(MyBase.Clone,sp_InsPricefrmBPAMERPDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_InsPricefrmBPAMERPDataTable()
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
            Return New sp_InsPricefrmBPAMERPRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_InsPricefrmBPAMERPRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_InsPricefrmBPAMERPRow
        Inherits Global.System.Data.DataRow

        Private tablesp_InsPricefrmBPAMERP As sp_InsPricefrmBPAMERPDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_InsPricefrmBPAMERP = CType(Me.Table,sp_InsPricefrmBPAMERPDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdFrmTmpNorrotorXenosCoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdFrmTmpNorrotorXenosCoreRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdFrmTmpNorrotorXenosCore"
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
            Dim cln As sp_UpdFrmTmpNorrotorXenosCoreDataTable = CType(MyBase.Clone,sp_UpdFrmTmpNorrotorXenosCoreDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdFrmTmpNorrotorXenosCoreDataTable()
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
            Return New sp_UpdFrmTmpNorrotorXenosCoreRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdFrmTmpNorrotorXenosCoreRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdFrmTmpNorrotorXenosCoreRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdFrmTmpNorrotorXenosCore As sp_UpdFrmTmpNorrotorXenosCoreDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdFrmTmpNorrotorXenosCore = CType(Me.Table,sp_UpdFrmTmpNorrotorXenosCoreDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdFrmTmpNorrotorXenosFAMDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdFrmTmpNorrotorXenosFAMRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdFrmTmpNorrotorXenosFAM"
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
            Dim cln As sp_UpdFrmTmpNorrotorXenosFAMDataTable = CType(MyBase.Clone,sp_UpdFrmTmpNorrotorXenosFAMDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdFrmTmpNorrotorXenosFAMDataTable()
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
            Return New sp_UpdFrmTmpNorrotorXenosFAMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdFrmTmpNorrotorXenosFAMRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdFrmTmpNorrotorXenosFAMRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdFrmTmpNorrotorXenosFAM As sp_UpdFrmTmpNorrotorXenosFAMDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdFrmTmpNorrotorXenosFAM = CType(Me.Table,sp_UpdFrmTmpNorrotorXenosFAMDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdFrmTmpNorrotorXenosFAM_FWDRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdFrmTmpNorrotorXenosFAM_FWD"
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
            Dim cln As sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable = CType(MyBase.Clone,sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable()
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
            Return New sp_UpdFrmTmpNorrotorXenosFAM_FWDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdFrmTmpNorrotorXenosFAM_FWDRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdFrmTmpNorrotorXenosFAM_FWDRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdFrmTmpNorrotorXenosFAM_FWD As sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdFrmTmpNorrotorXenosFAM_FWD = CType(Me.Table,sp_UpdFrmTmpNorrotorXenosFAM_FWDDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdaaBndSecPdffrmBPAMERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdaaBndSecPdffrmBPAMERSRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdaaBndSecPdffrmBPAMERS"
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
            Dim cln As sp_UpdaaBndSecPdffrmBPAMERSDataTable = CType(MyBase.Clone,sp_UpdaaBndSecPdffrmBPAMERSDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdaaBndSecPdffrmBPAMERSDataTable()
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
            Return New sp_UpdaaBndSecPdffrmBPAMERSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdaaBndSecPdffrmBPAMERSRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdaaBndSecPdffrmBPAMERSRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdaaBndSecPdffrmBPAMERS As sp_UpdaaBndSecPdffrmBPAMERSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdaaBndSecPdffrmBPAMERS = CType(Me.Table,sp_UpdaaBndSecPdffrmBPAMERSDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdaaBndSecPdffromTmpSecSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdaaBndSecPdffromTmpSecSdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdaaBndSecPdffromTmpSecSdf"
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
            Dim cln As sp_UpdaaBndSecPdffromTmpSecSdfDataTable = CType(MyBase.Clone,sp_UpdaaBndSecPdffromTmpSecSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdaaBndSecPdffromTmpSecSdfDataTable()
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
            Return New sp_UpdaaBndSecPdffromTmpSecSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdaaBndSecPdffromTmpSecSdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdaaBndSecPdffromTmpSecSdfRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdaaBndSecPdffromTmpSecSdf As sp_UpdaaBndSecPdffromTmpSecSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdaaBndSecPdffromTmpSecSdf = CType(Me.Table,sp_UpdaaBndSecPdffromTmpSecSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdaaDORDAVIOSecSdffrmBPAMERSRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdaaDORDAVIOSecSdffrmBPAMERS"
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
            Dim cln As sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable = CType(MyBase.Clone,sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable()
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
            Return New sp_UpdaaDORDAVIOSecSdffrmBPAMERSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdaaDORDAVIOSecSdffrmBPAMERSRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdaaDORDAVIOSecSdffrmBPAMERSRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS As sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdaaDORDAVIOSecSdffrmBPAMERS = CType(Me.Table,sp_UpdaaDORDAVIOSecSdffrmBPAMERSDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf"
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
            Dim cln As sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable = CType(MyBase.Clone,sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable()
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
            Return New sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf As sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdaaDORDAVIOSecSdffrmTmpSecSdf = CType(Me.Table,sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdaaEqtSecPdffrmTmpSecPdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdaaEqtSecPdffrmTmpSecPdf"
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
            Dim cln As sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable = CType(MyBase.Clone,sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable()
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
            Return New sp_UpdaaEqtSecPdffrmTmpSecPdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdaaEqtSecPdffrmTmpSecPdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdaaEqtSecPdffrmTmpSecPdfRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdaaEqtSecPdffrmTmpSecPdf As sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdaaEqtSecPdffrmTmpSecPdf = CType(Me.Table,sp_UpdaaEqtSecPdffrmTmpSecPdfDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdateIssueSize2aaDORDAVIOSecuritySdfRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdateIssueSize2aaDORDAVIOSecuritySdf"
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
            Dim cln As sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable = CType(MyBase.Clone,sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable()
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
            Return New sp_UpdateIssueSize2aaDORDAVIOSecuritySdfRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UpdateIssueSize2aaDORDAVIOSecuritySdfRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UpdateIssueSize2aaDORDAVIOSecuritySdfRow
        Inherits Global.System.Data.DataRow

        Private tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf As sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdateIssueSize2aaDORDAVIOSecuritySdf = CType(Me.Table,sp_UpdateIssueSize2aaDORDAVIOSecuritySdfDataTable)
        End Sub

    End Class

End Class

End Namespace
