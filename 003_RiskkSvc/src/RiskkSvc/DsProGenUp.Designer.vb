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
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenUp"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Private tableBoDORDAVIOUnitPricingSPTrn As BoDORDAVIOUnitPricingSPTrnDataTable
    
    Private tableBoDORDAVIOUnitTrn As BoDORDAVIOUnitTrnDataTable
    
    Private tablesp_BoGenerateGAV As sp_BoGenerateGAVDataTable
    
    Private tablesp_UPCalcTax As sp_UPCalcTaxDataTable
    
    Private tablepBoAAAUPricingTrnSelectOpenStateCount As pBoAAAUPricingTrnSelectOpenStateCountDataTable
    
    Private tablesp_GenerateCshFXGains As sp_GenerateCshFXGainsDataTable
    
    Private tablespSpecialRebateFeeCalculator As spSpecialRebateFeeCalculatorDataTable
    
    Private tablesp_RptUPricingTrnSelectByDate As sp_RptUPricingTrnSelectByDateDataTable
    
    Private tableBoDORDAVIOUnitPricingTrn As BoDORDAVIOUnitPricingTrnDataTable
    
    Private tablesp_UnitPriceCheck As sp_UnitPriceCheckDataTable
    
    Private tablesp_BoGenerateTwrr As sp_BoGenerateTwrrDataTable
    
    Private tableBoDORDAVIOInterfundRebate As BoDORDAVIOInterfundRebateDataTable
    
    Private tablesp_BoGenerateValGains As sp_BoGenerateValGainsDataTable
    
    Private tablespChangeSettlementDate As spChangeSettlementDateDataTable
    
    Private tablesp_UPProfitMovementCheck As sp_UPProfitMovementCheckDataTable
    
    Private tableBoAAAUPricingTrnExt As BoAAAUPricingTrnExtDataTable
    
    Private tablespGetBaseFundInput As spGetBaseFundInputDataTable
    
    Private tablepBoAAAUPricingTrnSelectMultiClassUP As pBoAAAUPricingTrnSelectMultiClassUPDataTable
    
    Private tableBoAAAUPricingJournalSdf As BoAAAUPricingJournalSdfDataTable
    
    Private tableGetMCRMstFundNAV As GetMCRMstFundNAVDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectIncompleteValList As pvBoDORDAVIOPositionMstHstSelectIncompleteValListDataTable
    
    Private tablepBoAAAUPricingTrnGetMCRNAV As pBoAAAUPricingTrnGetMCRNAVDataTable
    
    Private tableGetTaxAllowedExpList As GetTaxAllowedExpListDataTable
    
    Private tablepBoAAAUPricingTrnGetFundPrices As pBoAAAUPricingTrnGetFundPricesDataTable
    
    Private tablepGetMultiClassFWDMstHst As pGetMultiClassFWDMstHstDataTable
    
    Private tableaaAAAUPricingFeeFormulaSdf As aaAAAUPricingFeeFormulaSdfDataTable
    
    Private tableBoAAAUPricingTrnMCRExt As BoAAAUPricingTrnMCRExtDataTable
    
    Private tablepBoAAAUPricingTrnGetMCRSum As pBoAAAUPricingTrnGetMCRSumDataTable
    
    Private tablepBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode As pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable
    
    Private tablepBoAAAUPricingTrnMCRExtRoundAdj As pBoAAAUPricingTrnMCRExtRoundAdjDataTable
    
    Private tableBoAAAUPricingSwitchTrn As BoAAAUPricingSwitchTrnDataTable
    
    Private tablepBoAAAUPricingTrnSelectByCompanyByState As pBoAAAUPricingTrnSelectByCompanyByStateDataTable
    
    Private tablepBoAAAUPricingTrnSelectFundUPListByDate As pBoAAAUPricingTrnSelectFundUPListByDateDataTable
    
    Private tablesp_GenerateUPFee As sp_GenerateUPFeeDataTable
    
    Private tableBoAAAUPricingTrn As BoAAAUPricingTrnDataTable
    
    Private tablespUPErrHandling As spUPErrHandlingDataTable
    
    Private tablespInsUPUTPriceIntoPriceSdf As spInsUPUTPriceIntoPriceSdfDataTable
    
    Private tablesp_BoNAVCheck As sp_BoNAVCheckDataTable
    
    Private tablesp_BoValuationCheck As sp_BoValuationCheckDataTable
    
    Private tablesp_CorpEvtCheck2SecurityExercise As sp_CorpEvtCheck2SecurityExerciseDataTable
    
    Private tablespRptPriceStandee As spRptPriceStandeeDataTable
    
    Private tablespUPCloseFundAddProcess As spUPCloseFundAddProcessDataTable
    
    Private tableBoAAAUPricingMultiClassSdf As BoAAAUPricingMultiClassSdfDataTable
    
    Private tableBoAAAUPricingInputTrnFinal As BoAAAUPricingInputTrnFinalDataTable
    
    Private tablespRollNAV As spRollNAVDataTable
    
    Private tablespRollGains As spRollGainsDataTable
    
    Private tablefn_GetLstQtrDate As fn_GetLstQtrDateDataTable
    
    Private tablespCalcUPPerfFee As spCalcUPPerfFeeDataTable
    
    Private tableBoAAAUPricingInputTrn As BoAAAUPricingInputTrnDataTable
    
    Private tableBoAAAUPricingInputTrnLimit As BoAAAUPricingInputTrnLimitDataTable
    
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
            If (Not (ds.Tables("BoDORDAVIOUnitPricingSPTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOUnitPricingSPTrnDataTable(ds.Tables("BoDORDAVIOUnitPricingSPTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOUnitTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOUnitTrnDataTable(ds.Tables("BoDORDAVIOUnitTrn")))
            End If
            If (Not (ds.Tables("sp_BoGenerateGAV")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoGenerateGAVDataTable(ds.Tables("sp_BoGenerateGAV")))
            End If
            If (Not (ds.Tables("sp_UPCalcTax")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UPCalcTaxDataTable(ds.Tables("sp_UPCalcTax")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectOpenStateCount")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectOpenStateCountDataTable(ds.Tables("pBoAAAUPricingTrnSelectOpenStateCount")))
            End If
            If (Not (ds.Tables("sp_GenerateCshFXGains")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateCshFXGainsDataTable(ds.Tables("sp_GenerateCshFXGains")))
            End If
            If (Not (ds.Tables("spSpecialRebateFeeCalculator")) Is Nothing) Then
                MyBase.Tables.Add(New spSpecialRebateFeeCalculatorDataTable(ds.Tables("spSpecialRebateFeeCalculator")))
            End If
            If (Not (ds.Tables("sp_RptUPricingTrnSelectByDate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RptUPricingTrnSelectByDateDataTable(ds.Tables("sp_RptUPricingTrnSelectByDate")))
            End If
            If (Not (ds.Tables("BoDORDAVIOUnitPricingTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOUnitPricingTrnDataTable(ds.Tables("BoDORDAVIOUnitPricingTrn")))
            End If
            If (Not (ds.Tables("sp_UnitPriceCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UnitPriceCheckDataTable(ds.Tables("sp_UnitPriceCheck")))
            End If
            If (Not (ds.Tables("sp_BoGenerateTwrr")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoGenerateTwrrDataTable(ds.Tables("sp_BoGenerateTwrr")))
            End If
            If (Not (ds.Tables("BoDORDAVIOInterfundRebate")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOInterfundRebateDataTable(ds.Tables("BoDORDAVIOInterfundRebate")))
            End If
            If (Not (ds.Tables("sp_BoGenerateValGains")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoGenerateValGainsDataTable(ds.Tables("sp_BoGenerateValGains")))
            End If
            If (Not (ds.Tables("spChangeSettlementDate")) Is Nothing) Then
                MyBase.Tables.Add(New spChangeSettlementDateDataTable(ds.Tables("spChangeSettlementDate")))
            End If
            If (Not (ds.Tables("sp_UPProfitMovementCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UPProfitMovementCheckDataTable(ds.Tables("sp_UPProfitMovementCheck")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrnExt")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnExtDataTable(ds.Tables("BoAAAUPricingTrnExt")))
            End If
            If (Not (ds.Tables("spGetBaseFundInput")) Is Nothing) Then
                MyBase.Tables.Add(New spGetBaseFundInputDataTable(ds.Tables("spGetBaseFundInput")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectMultiClassUP")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectMultiClassUPDataTable(ds.Tables("pBoAAAUPricingTrnSelectMultiClassUP")))
            End If
            If (Not (ds.Tables("BoAAAUPricingJournalSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingJournalSdfDataTable(ds.Tables("BoAAAUPricingJournalSdf")))
            End If
            If (Not (ds.Tables("GetMCRMstFundNAV")) Is Nothing) Then
                MyBase.Tables.Add(New GetMCRMstFundNAVDataTable(ds.Tables("GetMCRMstFundNAV")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectIncompleteValList")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectIncompleteValListDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectIncompleteValList")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetMCRNAV")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetMCRNAVDataTable(ds.Tables("pBoAAAUPricingTrnGetMCRNAV")))
            End If
            If (Not (ds.Tables("GetTaxAllowedExpList")) Is Nothing) Then
                MyBase.Tables.Add(New GetTaxAllowedExpListDataTable(ds.Tables("GetTaxAllowedExpList")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetFundPrices")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetFundPricesDataTable(ds.Tables("pBoAAAUPricingTrnGetFundPrices")))
            End If
            If (Not (ds.Tables("pGetMultiClassFWDMstHst")) Is Nothing) Then
                MyBase.Tables.Add(New pGetMultiClassFWDMstHstDataTable(ds.Tables("pGetMultiClassFWDMstHst")))
            End If
            If (Not (ds.Tables("aaAAAUPricingFeeFormulaSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAUPricingFeeFormulaSdfDataTable(ds.Tables("aaAAAUPricingFeeFormulaSdf")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrnMCRExt")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnMCRExtDataTable(ds.Tables("BoAAAUPricingTrnMCRExt")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetMCRSum")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetMCRSumDataTable(ds.Tables("pBoAAAUPricingTrnGetMCRSum")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable(ds.Tables("pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnMCRExtRoundAdj")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnMCRExtRoundAdjDataTable(ds.Tables("pBoAAAUPricingTrnMCRExtRoundAdj")))
            End If
            If (Not (ds.Tables("BoAAAUPricingSwitchTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingSwitchTrnDataTable(ds.Tables("BoAAAUPricingSwitchTrn")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectByCompanyByState")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectByCompanyByStateDataTable(ds.Tables("pBoAAAUPricingTrnSelectByCompanyByState")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectFundUPListByDate")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectFundUPListByDateDataTable(ds.Tables("pBoAAAUPricingTrnSelectFundUPListByDate")))
            End If
            If (Not (ds.Tables("sp_GenerateUPFee")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateUPFeeDataTable(ds.Tables("sp_GenerateUPFee")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnDataTable(ds.Tables("BoAAAUPricingTrn")))
            End If
            If (Not (ds.Tables("spUPErrHandling")) Is Nothing) Then
                MyBase.Tables.Add(New spUPErrHandlingDataTable(ds.Tables("spUPErrHandling")))
            End If
            If (Not (ds.Tables("spInsUPUTPriceIntoPriceSdf")) Is Nothing) Then
                MyBase.Tables.Add(New spInsUPUTPriceIntoPriceSdfDataTable(ds.Tables("spInsUPUTPriceIntoPriceSdf")))
            End If
            If (Not (ds.Tables("sp_BoNAVCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoNAVCheckDataTable(ds.Tables("sp_BoNAVCheck")))
            End If
            If (Not (ds.Tables("sp_BoValuationCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoValuationCheckDataTable(ds.Tables("sp_BoValuationCheck")))
            End If
            If (Not (ds.Tables("sp_CorpEvtCheck2SecurityExercise")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CorpEvtCheck2SecurityExerciseDataTable(ds.Tables("sp_CorpEvtCheck2SecurityExercise")))
            End If
            If (Not (ds.Tables("spRptPriceStandee")) Is Nothing) Then
                MyBase.Tables.Add(New spRptPriceStandeeDataTable(ds.Tables("spRptPriceStandee")))
            End If
            If (Not (ds.Tables("spUPCloseFundAddProcess")) Is Nothing) Then
                MyBase.Tables.Add(New spUPCloseFundAddProcessDataTable(ds.Tables("spUPCloseFundAddProcess")))
            End If
            If (Not (ds.Tables("BoAAAUPricingMultiClassSdf")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingMultiClassSdfDataTable(ds.Tables("BoAAAUPricingMultiClassSdf")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrnFinal")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnFinalDataTable(ds.Tables("BoAAAUPricingInputTrnFinal")))
            End If
            If (Not (ds.Tables("spRollNAV")) Is Nothing) Then
                MyBase.Tables.Add(New spRollNAVDataTable(ds.Tables("spRollNAV")))
            End If
            If (Not (ds.Tables("spRollGains")) Is Nothing) Then
                MyBase.Tables.Add(New spRollGainsDataTable(ds.Tables("spRollGains")))
            End If
            If (Not (ds.Tables("fn_GetLstQtrDate")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetLstQtrDateDataTable(ds.Tables("fn_GetLstQtrDate")))
            End If
            If (Not (ds.Tables("spCalcUPPerfFee")) Is Nothing) Then
                MyBase.Tables.Add(New spCalcUPPerfFeeDataTable(ds.Tables("spCalcUPPerfFee")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnDataTable(ds.Tables("BoAAAUPricingInputTrn")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrnLimit")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnLimitDataTable(ds.Tables("BoAAAUPricingInputTrnLimit")))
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
    Public ReadOnly Property BoDORDAVIOUnitPricingSPTrn() As BoDORDAVIOUnitPricingSPTrnDataTable
        Get
            Return Me.tableBoDORDAVIOUnitPricingSPTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOUnitTrn() As BoDORDAVIOUnitTrnDataTable
        Get
            Return Me.tableBoDORDAVIOUnitTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BoGenerateGAV() As sp_BoGenerateGAVDataTable
        Get
            Return Me.tablesp_BoGenerateGAV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UPCalcTax() As sp_UPCalcTaxDataTable
        Get
            Return Me.tablesp_UPCalcTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoAAAUPricingTrnSelectOpenStateCount() As pBoAAAUPricingTrnSelectOpenStateCountDataTable
        Get
            Return Me.tablepBoAAAUPricingTrnSelectOpenStateCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateCshFXGains() As sp_GenerateCshFXGainsDataTable
        Get
            Return Me.tablesp_GenerateCshFXGains
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spSpecialRebateFeeCalculator() As spSpecialRebateFeeCalculatorDataTable
        Get
            Return Me.tablespSpecialRebateFeeCalculator
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_RptUPricingTrnSelectByDate() As sp_RptUPricingTrnSelectByDateDataTable
        Get
            Return Me.tablesp_RptUPricingTrnSelectByDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOUnitPricingTrn() As BoDORDAVIOUnitPricingTrnDataTable
        Get
            Return Me.tableBoDORDAVIOUnitPricingTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UnitPriceCheck() As sp_UnitPriceCheckDataTable
        Get
            Return Me.tablesp_UnitPriceCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BoGenerateTwrr() As sp_BoGenerateTwrrDataTable
        Get
            Return Me.tablesp_BoGenerateTwrr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoDORDAVIOInterfundRebate() As BoDORDAVIOInterfundRebateDataTable
        Get
            Return Me.tableBoDORDAVIOInterfundRebate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BoGenerateValGains() As sp_BoGenerateValGainsDataTable
        Get
            Return Me.tablesp_BoGenerateValGains
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spChangeSettlementDate() As spChangeSettlementDateDataTable
        Get
            Return Me.tablespChangeSettlementDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UPProfitMovementCheck() As sp_UPProfitMovementCheckDataTable
        Get
            Return Me.tablesp_UPProfitMovementCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAUPricingTrnExt() As BoAAAUPricingTrnExtDataTable
        Get
            Return Me.tableBoAAAUPricingTrnExt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetBaseFundInput() As spGetBaseFundInputDataTable
        Get
            Return Me.tablespGetBaseFundInput
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoAAAUPricingTrnSelectMultiClassUP() As pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Get
            Return Me.tablepBoAAAUPricingTrnSelectMultiClassUP
        End Get
    End Property
    
End Class
End Namespace
