Namespace RiskkSvc
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
        Me.tableBoDORDAVIOUnitPricingSPTrn = CType(MyBase.Tables("BoDORDAVIOUnitPricingSPTrn"),BoDORDAVIOUnitPricingSPTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOUnitPricingSPTrn) Is Nothing) Then
                Me.tableBoDORDAVIOUnitPricingSPTrn.InitVars
            End If
        End If
        Me.tableBoDORDAVIOUnitTrn = CType(MyBase.Tables("BoDORDAVIOUnitTrn"),BoDORDAVIOUnitTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOUnitTrn) Is Nothing) Then
                Me.tableBoDORDAVIOUnitTrn.InitVars
            End If
        End If
        Me.tablesp_BoGenerateGAV = CType(MyBase.Tables("sp_BoGenerateGAV"),sp_BoGenerateGAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoGenerateGAV) Is Nothing) Then
                Me.tablesp_BoGenerateGAV.InitVars
            End If
        End If
        Me.tablesp_UPCalcTax = CType(MyBase.Tables("sp_UPCalcTax"),sp_UPCalcTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UPCalcTax) Is Nothing) Then
                Me.tablesp_UPCalcTax.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectOpenStateCount = CType(MyBase.Tables("pBoAAAUPricingTrnSelectOpenStateCount"),pBoAAAUPricingTrnSelectOpenStateCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectOpenStateCount) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectOpenStateCount.InitVars
            End If
        End If
        Me.tablesp_GenerateCshFXGains = CType(MyBase.Tables("sp_GenerateCshFXGains"),sp_GenerateCshFXGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateCshFXGains) Is Nothing) Then
                Me.tablesp_GenerateCshFXGains.InitVars
            End If
        End If
        Me.tablespSpecialRebateFeeCalculator = CType(MyBase.Tables("spSpecialRebateFeeCalculator"),spSpecialRebateFeeCalculatorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespSpecialRebateFeeCalculator) Is Nothing) Then
                Me.tablespSpecialRebateFeeCalculator.InitVars
            End If
        End If
        Me.tablesp_RptUPricingTrnSelectByDate = CType(MyBase.Tables("sp_RptUPricingTrnSelectByDate"),sp_RptUPricingTrnSelectByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RptUPricingTrnSelectByDate) Is Nothing) Then
                Me.tablesp_RptUPricingTrnSelectByDate.InitVars
            End If
        End If
        Me.tableBoDORDAVIOUnitPricingTrn = CType(MyBase.Tables("BoDORDAVIOUnitPricingTrn"),BoDORDAVIOUnitPricingTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOUnitPricingTrn) Is Nothing) Then
                Me.tableBoDORDAVIOUnitPricingTrn.InitVars
            End If
        End If
        Me.tablesp_UnitPriceCheck = CType(MyBase.Tables("sp_UnitPriceCheck"),sp_UnitPriceCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UnitPriceCheck) Is Nothing) Then
                Me.tablesp_UnitPriceCheck.InitVars
            End If
        End If
        Me.tablesp_BoGenerateTwrr = CType(MyBase.Tables("sp_BoGenerateTwrr"),sp_BoGenerateTwrrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoGenerateTwrr) Is Nothing) Then
                Me.tablesp_BoGenerateTwrr.InitVars
            End If
        End If
        Me.tableBoDORDAVIOInterfundRebate = CType(MyBase.Tables("BoDORDAVIOInterfundRebate"),BoDORDAVIOInterfundRebateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOInterfundRebate) Is Nothing) Then
                Me.tableBoDORDAVIOInterfundRebate.InitVars
            End If
        End If
        Me.tablesp_BoGenerateValGains = CType(MyBase.Tables("sp_BoGenerateValGains"),sp_BoGenerateValGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoGenerateValGains) Is Nothing) Then
                Me.tablesp_BoGenerateValGains.InitVars
            End If
        End If
        Me.tablespChangeSettlementDate = CType(MyBase.Tables("spChangeSettlementDate"),spChangeSettlementDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespChangeSettlementDate) Is Nothing) Then
                Me.tablespChangeSettlementDate.InitVars
            End If
        End If
        Me.tablesp_UPProfitMovementCheck = CType(MyBase.Tables("sp_UPProfitMovementCheck"),sp_UPProfitMovementCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UPProfitMovementCheck) Is Nothing) Then
                Me.tablesp_UPProfitMovementCheck.InitVars
            End If
        End If
        Me.tableBoAAAUPricingTrnExt = CType(MyBase.Tables("BoAAAUPricingTrnExt"),BoAAAUPricingTrnExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingTrnExt) Is Nothing) Then
                Me.tableBoAAAUPricingTrnExt.InitVars
            End If
        End If
        Me.tablespGetBaseFundInput = CType(MyBase.Tables("spGetBaseFundInput"),spGetBaseFundInputDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetBaseFundInput) Is Nothing) Then
                Me.tablespGetBaseFundInput.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectMultiClassUP = CType(MyBase.Tables("pBoAAAUPricingTrnSelectMultiClassUP"),pBoAAAUPricingTrnSelectMultiClassUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectMultiClassUP) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectMultiClassUP.InitVars
            End If
        End If
        Me.tableBoAAAUPricingJournalSdf = CType(MyBase.Tables("BoAAAUPricingJournalSdf"),BoAAAUPricingJournalSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingJournalSdf) Is Nothing) Then
                Me.tableBoAAAUPricingJournalSdf.InitVars
            End If
        End If
        Me.tableGetMCRMstFundNAV = CType(MyBase.Tables("GetMCRMstFundNAV"),GetMCRMstFundNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMCRMstFundNAV) Is Nothing) Then
                Me.tableGetMCRMstFundNAV.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectIncompleteValList = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectIncompleteValList"),pvBoDORDAVIOPositionMstHstSelectIncompleteValListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectIncompleteValList) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectIncompleteValList.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetMCRNAV = CType(MyBase.Tables("pBoAAAUPricingTrnGetMCRNAV"),pBoAAAUPricingTrnGetMCRNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetMCRNAV) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetMCRNAV.InitVars
            End If
        End If
        Me.tableGetTaxAllowedExpList = CType(MyBase.Tables("GetTaxAllowedExpList"),GetTaxAllowedExpListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTaxAllowedExpList) Is Nothing) Then
                Me.tableGetTaxAllowedExpList.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetFundPrices = CType(MyBase.Tables("pBoAAAUPricingTrnGetFundPrices"),pBoAAAUPricingTrnGetFundPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetFundPrices) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetFundPrices.InitVars
            End If
        End If
        Me.tablepGetMultiClassFWDMstHst = CType(MyBase.Tables("pGetMultiClassFWDMstHst"),pGetMultiClassFWDMstHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetMultiClassFWDMstHst) Is Nothing) Then
                Me.tablepGetMultiClassFWDMstHst.InitVars
            End If
        End If
        Me.tableaaAAAUPricingFeeFormulaSdf = CType(MyBase.Tables("aaAAAUPricingFeeFormulaSdf"),aaAAAUPricingFeeFormulaSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAUPricingFeeFormulaSdf) Is Nothing) Then
                Me.tableaaAAAUPricingFeeFormulaSdf.InitVars
            End If
        End If
        Me.tableBoAAAUPricingTrnMCRExt = CType(MyBase.Tables("BoAAAUPricingTrnMCRExt"),BoAAAUPricingTrnMCRExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingTrnMCRExt) Is Nothing) Then
                Me.tableBoAAAUPricingTrnMCRExt.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetMCRSum = CType(MyBase.Tables("pBoAAAUPricingTrnGetMCRSum"),pBoAAAUPricingTrnGetMCRSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetMCRSum) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetMCRSum.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode = CType(MyBase.Tables("pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode"),pBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnSelectUnsettleTrnByFundCode.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnMCRExtRoundAdj = CType(MyBase.Tables("pBoAAAUPricingTrnMCRExtRoundAdj"),pBoAAAUPricingTrnMCRExtRoundAdjDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnMCRExtRoundAdj) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnMCRExtRoundAdj.InitVars
            End If
        End If
        Me.tableBoAAAUPricingSwitchTrn = CType(MyBase.Tables("BoAAAUPricingSwitchTrn"),BoAAAUPricingSwitchTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingSwitchTrn) Is Nothing) Then
                Me.tableBoAAAUPricingSwitchTrn.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectByCompanyByState = CType(MyBase.Tables("pBoAAAUPricingTrnSelectByCompanyByState"),pBoAAAUPricingTrnSelectByCompanyByStateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectByCompanyByState) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectByCompanyByState.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectFundUPListByDate = CType(MyBase.Tables("pBoAAAUPricingTrnSelectFundUPListByDate"),pBoAAAUPricingTrnSelectFundUPListByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectFundUPListByDate) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.InitVars
            End If
        End If
        Me.tablesp_GenerateUPFee = CType(MyBase.Tables("sp_GenerateUPFee"),sp_GenerateUPFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateUPFee) Is Nothing) Then
                Me.tablesp_GenerateUPFee.InitVars
            End If
        End If
        Me.tableBoAAAUPricingTrn = CType(MyBase.Tables("BoAAAUPricingTrn"),BoAAAUPricingTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingTrn) Is Nothing) Then
                Me.tableBoAAAUPricingTrn.InitVars
            End If
        End If
        Me.tablespUPErrHandling = CType(MyBase.Tables("spUPErrHandling"),spUPErrHandlingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUPErrHandling) Is Nothing) Then
                Me.tablespUPErrHandling.InitVars
            End If
        End If
        Me.tablespInsUPUTPriceIntoPriceSdf = CType(MyBase.Tables("spInsUPUTPriceIntoPriceSdf"),spInsUPUTPriceIntoPriceSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespInsUPUTPriceIntoPriceSdf) Is Nothing) Then
                Me.tablespInsUPUTPriceIntoPriceSdf.InitVars
            End If
        End If
        Me.tablesp_BoNAVCheck = CType(MyBase.Tables("sp_BoNAVCheck"),sp_BoNAVCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoNAVCheck) Is Nothing) Then
                Me.tablesp_BoNAVCheck.InitVars
            End If
        End If
        Me.tablesp_BoValuationCheck = CType(MyBase.Tables("sp_BoValuationCheck"),sp_BoValuationCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoValuationCheck) Is Nothing) Then
                Me.tablesp_BoValuationCheck.InitVars
            End If
        End If
        Me.tablesp_CorpEvtCheck2SecurityExercise = CType(MyBase.Tables("sp_CorpEvtCheck2SecurityExercise"),sp_CorpEvtCheck2SecurityExerciseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CorpEvtCheck2SecurityExercise) Is Nothing) Then
                Me.tablesp_CorpEvtCheck2SecurityExercise.InitVars
            End If
        End If
        Me.tablespRptPriceStandee = CType(MyBase.Tables("spRptPriceStandee"),spRptPriceStandeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRptPriceStandee) Is Nothing) Then
                Me.tablespRptPriceStandee.InitVars
            End If
        End If
        Me.tablespUPCloseFundAddProcess = CType(MyBase.Tables("spUPCloseFundAddProcess"),spUPCloseFundAddProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUPCloseFundAddProcess) Is Nothing) Then
                Me.tablespUPCloseFundAddProcess.InitVars
            End If
        End If
        Me.tableBoAAAUPricingMultiClassSdf = CType(MyBase.Tables("BoAAAUPricingMultiClassSdf"),BoAAAUPricingMultiClassSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingMultiClassSdf) Is Nothing) Then
                Me.tableBoAAAUPricingMultiClassSdf.InitVars
            End If
        End If
        Me.tableBoAAAUPricingInputTrnFinal = CType(MyBase.Tables("BoAAAUPricingInputTrnFinal"),BoAAAUPricingInputTrnFinalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingInputTrnFinal) Is Nothing) Then
                Me.tableBoAAAUPricingInputTrnFinal.InitVars
            End If
        End If
        Me.tablespRollNAV = CType(MyBase.Tables("spRollNAV"),spRollNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollNAV) Is Nothing) Then
                Me.tablespRollNAV.InitVars
            End If
        End If
        Me.tablespRollGains = CType(MyBase.Tables("spRollGains"),spRollGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollGains) Is Nothing) Then
                Me.tablespRollGains.InitVars
            End If
        End If
        Me.tablefn_GetLstQtrDate = CType(MyBase.Tables("fn_GetLstQtrDate"),fn_GetLstQtrDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetLstQtrDate) Is Nothing) Then
                Me.tablefn_GetLstQtrDate.InitVars
            End If
        End If
        Me.tablespCalcUPPerfFee = CType(MyBase.Tables("spCalcUPPerfFee"),spCalcUPPerfFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCalcUPPerfFee) Is Nothing) Then
                Me.tablespCalcUPPerfFee.InitVars
            End If
        End If
        Me.tableBoAAAUPricingInputTrn = CType(MyBase.Tables("BoAAAUPricingInputTrn"),BoAAAUPricingInputTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingInputTrn) Is Nothing) Then
                Me.tableBoAAAUPricingInputTrn.InitVars
            End If
        End If
        Me.tableBoAAAUPricingInputTrnLimit = CType(MyBase.Tables("BoAAAUPricingInputTrnLimit"),BoAAAUPricingInputTrnLimitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingInputTrnLimit) Is Nothing) Then
                Me.tableBoAAAUPricingInputTrnLimit.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
