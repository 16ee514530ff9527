Namespace RiskkSvc
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Private tableBoDORDAVIOAttributionWrk As BoDORDAVIOAttributionWrkDataTable
    
    Private tablepGetTotFVByFund As pGetTotFVByFundDataTable
    
    Private tablepGetTotFVByFundByDate As pGetTotFVByFundByDateDataTable
    
    Private tableBoDORDAVIODailyTrialBalanceMstTBCheck As BoDORDAVIODailyTrialBalanceMstTBCheckDataTable
    
    Private tableTBCashFlagItem As TBCashFlagItemDataTable
    
    Private tablepBoDORDAVIOPositionTrnSelectNetProceedSCMtm As pBoDORDAVIOPositionTrnSelectNetProceedSCMtmDataTable
    
    Private tablepGetTrnTotFVCostByFundByDate As pGetTrnTotFVCostByFundByDateDataTable
    
    Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
    
    Private tablepBoDORDAVIOPositionTrnFundBrokerExp As pBoDORDAVIOPositionTrnFundBrokerExpDataTable
    
    Private tablepBoDORDAVIOPositionTrnComBrokerExp As pBoDORDAVIOPositionTrnComBrokerExpDataTable
    
    Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
    
    Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
    
    Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
    
    Private tablepBoDORDAVIOSettlementMasterDetailSelect As pBoDORDAVIOSettlementMasterDetailSelectDataTable
    
    Private tablepBoDORDAVIOPositionTrnLookUp As pBoDORDAVIOPositionTrnLookUpDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstGetRetainProfit As pBoDORDAVIODailyTrialBalanceMstGetRetainProfitDataTable
    
    Private tablev_BoDORDAVIODailyTBMst As v_BoDORDAVIODailyTBMstDataTable
    
    Private tablepv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL As pv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGLDataTable
    
    Private tablepv_BoDORDAVIODailyTBMstEndOfYearRollover As pv_BoDORDAVIODailyTBMstEndOfYearRolloverDataTable
    
    Private tableBoAAACPExpoHst As BoAAACPExpoHstDataTable
    
    Private tableBoAAACPExpoMst As BoAAACPExpoMstDataTable
    
    Private tablesp_GenAccountMovement As sp_GenAccountMovementDataTable
    
    Private tablesp_AccountMovement As sp_AccountMovementDataTable
    
    Private tablesp_AccMovementDtl As sp_AccMovementDtlDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlag As pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll As pBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRollDataTable
    
    Private tablepBoDORDAVIOSettlementTrnSelectTotRoundingAdj As pBoDORDAVIOSettlementTrnSelectTotRoundingAdjDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectActiveFundList As pBoDORDAVIOPositionMstHstSelectActiveFundListDataTable
    
    Private tablepBoDORDAVIOManualJournalTrnSelectExpImp As pBoDORDAVIOManualJournalTrnSelectExpImpDataTable
    
    Private tablepGetLimitPercentage As pGetLimitPercentageDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstGenerateTB As pBoDORDAVIODailyTrialBalanceMstGenerateTBDataTable
    
    Private tablepBoDORDAVIOSettlementTrnSelectSumGains As pBoDORDAVIOSettlementTrnSelectSumGainsDataTable
    
    Private tablepBoDORDAVIOPositionTrnSelectSumGains As pBoDORDAVIOPositionTrnSelectSumGainsDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID As pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDDataTable
    
    Private tablesp_SYSAccCheckingTool As sp_SYSAccCheckingToolDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstEOYRolling As pBoDORDAVIODailyTrialBalanceMstEOYRollingDataTable
    
    Private tablepBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID As pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleIDDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock As pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
    
    Private tablepBoDORDAVIOPositionTrnCheckTran As pBoDORDAVIOPositionTrnCheckTranDataTable
    
    Private tablesp_CheckInvalidTran_PriceThresHold As sp_CheckInvalidTran_PriceThresHoldDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect As pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable
    
    Private tablepPriceChangeCheck As pPriceChangeCheckDataTable
    
    Private tablesp_GetRebateAmtList As sp_GetRebateAmtListDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetBidHoldingSelect As pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable
    
    Private tablesp_EodPriceCheck As sp_EodPriceCheckDataTable
    
    Private tablesp_EodPriceCheckBND As sp_EodPriceCheckBNDDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectPerfAttrData As pBoDORDAVIOPositionMstHstSelectPerfAttrDataDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectBndSPMat As pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetBNDHolding As pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect As pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock As pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect As pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectCurCorp As pBoDORDAVIOPositionMstHstSelectCurCorpDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock As pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
    
    Private tableCheckRecordCount As CheckRecordCountDataTable
    
    Private tablev_BoDORDAVIOSettlementTrnReversal As v_BoDORDAVIOSettlementTrnReversalDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock As pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable
    
    Private tablesp_EodExchangeCheckDCI As sp_EodExchangeCheckDCIDataTable
    
    Private tablesp_EodLCDCheckBND As sp_EodLCDCheckBNDDataTable
    
    Private tablesp_EodPYTMCheckBND As sp_EodPYTMCheckBNDDataTable
    
    Private tablesp_EodPriceCheckDCF As sp_EodPriceCheckDCFDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity As pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturityDataTable
    
    Private tableBoDORDAVIOMasterExt As BoDORDAVIOMasterExtDataTable
    
    Private tablesp_EodPriceCheckIRS As sp_EodPriceCheckIRSDataTable
    
    Private tablesp_EodZeroPriceCheckPDT As sp_EodZeroPriceCheckPDTDataTable
    
    Private tableBoDORDAVIOMasterExtHst As BoDORDAVIOMasterExtHstDataTable
    
    Private tablepvBoDORDAVIOPositionMstExtHst As pvBoDORDAVIOPositionMstExtHstDataTable
    
    Private tablepvBoDORDAVIODailyTrialBalanceMstGetGST As pvBoDORDAVIODailyTrialBalanceMstGetGSTDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding As pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable
    
    Private tablepBoDORDAVIOPositionTranSettMasterDetailSelect As pBoDORDAVIOPositionTranSettMasterDetailSelectDataTable
    
    Private tablepBoDORDAVIOPositionSettMasterDetailSelect As pBoDORDAVIOPositionSettMasterDetailSelectDataTable
    
    Private tablesp_EodExchangeCheck As sp_EodExchangeCheckDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding As pvBoDORDAVIOPositionMstHstSelectCurrentUTFHoldingDataTable
    
    Private tablesp_UpdateAccType As sp_UpdateAccTypeDataTable
    
    Private tablesp_EodPriceCheckDLN As sp_EodPriceCheckDLNDataTable
    
    Private tableBoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL As BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLDataTable
    
    Private tablesp_UpdateStockCode As sp_UpdateStockCodeDataTable
    
    Private tableBoDORDAVIOCashFXAvgCostHst As BoDORDAVIOCashFXAvgCostHstDataTable
    
    Private tablespGenCashFXAvgCost As spGenCashFXAvgCostDataTable
    
    Private tablespGetPortHoldingMatch As spGetPortHoldingMatchDataTable
    
    Private tableBoDORDAVIOManualJournalTrn As BoDORDAVIOManualJournalTrnDataTable
    
    Private tableBoDORDAVIOSettlementTrn As BoDORDAVIOSettlementTrnDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail As pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
    
    Private tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC As pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCDataTable
    
    Private tablesp_EodCurveCheckDCF As sp_EodCurveCheckDCFDataTable
    
    Private tablev_BoDORDAVIOPositionTrn As v_BoDORDAVIOPositionTrnDataTable
    
    Private tablepvBoDORDAVIOPositionTrnGetTrnMstExt As pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetBndHoldingSelect As pvBoDORDAVIOPositionMstHstGetBndHoldingSelectDataTable
    
    Private tablepBoDORDAVIOSettTran As pBoDORDAVIOSettTranDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectMstNProdDetail As pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable
    
    Private tableaaDORDAVIOBankAccountOmnibusGrpExceptionSdf As aaDORDAVIOBankAccountOmnibusGrpExceptionSdfDataTable
    
    Private tablespTransferFXGains As spTransferFXGainsDataTable
    
    Private tableBoAAAPHMTrn As BoAAAPHMTrnDataTable
    
    Private tableBoAAAPHMExcelCol As BoAAAPHMExcelColDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity As pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturityDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund As pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
    
    Private tablev_BoDORDAVIOPositionMstHst As v_BoDORDAVIOPositionMstHstDataTable
    
    Private tablespRollByProduct As spRollByProductDataTable
    
    Private tablespUpdateMstByEventID As spUpdateMstByEventIDDataTable
    
    Private tablepBoDORDAVIONavTwrrHst_BloombergAIM As pBoDORDAVIONavTwrrHst_BloombergAIMDataTable
    
    Private tablespGetMissOutMaturedCshHoldingToGenerateMaturity As spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
    
    Private tablesp_GetBloombergIntegrationPosition As sp_GetBloombergIntegrationPositionDataTable
    
    Private tableBoDORDAVIOPositionMstHst As BoDORDAVIOPositionMstHstDataTable
    
    Private tableBoDORDAVIOPositionTrn As BoDORDAVIOPositionTrnDataTable
    
    Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
    
    Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
    
    Private tablepvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID As pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
    
    Private tableBoDORDAVIODailyTrialBalanceMst As BoDORDAVIODailyTrialBalanceMstDataTable
    
    Private tablepBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal As pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDealDataTable
    
    Private tablespFOAAATrnProcess As spFOAAATrnProcessDataTable
    
    Private tablepvBoDORDAVIOPositionTrnGetFWDTrnList As pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable
    
    Private tablespFOAAATrnProcessMJ As spFOAAATrnProcessMJDataTable
    
    Private tablespXenosFWDMaturityRecon As spXenosFWDMaturityReconDataTable
    
    Private tableBoAAAPHMTempTrn As BoAAAPHMTempTrnDataTable
    
    Private tableBoDORDAVIONavTwrrHst As BoDORDAVIONavTwrrHstDataTable
    
    Private tablespUpdateTrnDefLCDNCDMatDate As spUpdateTrnDefLCDNCDMatDateDataTable
    
    Private tablesp_BoHoldingCheck As sp_BoHoldingCheckDataTable
    
    Private tablepv_BoDORDAVIOPositionTrnSelectUnSettleTrn As pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable
    
    Private tablespFOAAATrnBatchProcessEQTAvg As spFOAAATrnBatchProcessEQTAvgDataTable
    
    Private tablesp_BBG_EFMTranCsh As sp_BBG_EFMTranCshDataTable
    
    Private tablesp_ALD_DailyPosition As sp_ALD_DailyPositionDataTable
    
    Private tablesp_MBB_DailyTransaction As sp_MBB_DailyTransactionDataTable
    
    Private tablesp_BBG_EFMTranBndEqtCis As sp_BBG_EFMTranBndEqtCisDataTable
    
    Private tablesp_BBG_EFMTranCis As sp_BBG_EFMTranCisDataTable
    
    Private table_RadarAuditTrn As _RadarAuditTrnDataTable
    
    Private tablespRollTB As spRollTBDataTable
    
    Private tablesp_UpdateRatingStageFrmBPAMStatic As sp_UpdateRatingStageFrmBPAMStaticDataTable
    
    Private tablesp_UpdateBNDStagePdfHst As sp_UpdateBNDStagePdfHstDataTable
    
    Private tablepvBoDORDAVIOPositionMstHstSelectCurrentGENHolding As pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable
    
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
    
End Class
End Namespace
