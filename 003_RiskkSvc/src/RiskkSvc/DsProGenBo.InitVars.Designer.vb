Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBoDORDAVIOAttributionWrk = CType(MyBase.Tables("BoDORDAVIOAttributionWrk"),BoDORDAVIOAttributionWrkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOAttributionWrk) Is Nothing) Then
                Me.tableBoDORDAVIOAttributionWrk.InitVars
            End If
        End If
        Me.tablepGetTotFVByFund = CType(MyBase.Tables("pGetTotFVByFund"),pGetTotFVByFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetTotFVByFund) Is Nothing) Then
                Me.tablepGetTotFVByFund.InitVars
            End If
        End If
        Me.tablepGetTotFVByFundByDate = CType(MyBase.Tables("pGetTotFVByFundByDate"),pGetTotFVByFundByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetTotFVByFundByDate) Is Nothing) Then
                Me.tablepGetTotFVByFundByDate.InitVars
            End If
        End If
        Me.tableBoDORDAVIODailyTrialBalanceMstTBCheck = CType(MyBase.Tables("BoDORDAVIODailyTrialBalanceMstTBCheck"),BoDORDAVIODailyTrialBalanceMstTBCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIODailyTrialBalanceMstTBCheck) Is Nothing) Then
                Me.tableBoDORDAVIODailyTrialBalanceMstTBCheck.InitVars
            End If
        End If
        Me.tableTBCashFlagItem = CType(MyBase.Tables("TBCashFlagItem"),TBCashFlagItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBCashFlagItem) Is Nothing) Then
                Me.tableTBCashFlagItem.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnSelectNetProceedSCMtm = CType(MyBase.Tables("pBoDORDAVIOPositionTrnSelectNetProceedSCMtm"),pBoDORDAVIOPositionTrnSelectNetProceedSCMtmDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnSelectNetProceedSCMtm) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnSelectNetProceedSCMtm.InitVars
            End If
        End If
        Me.tablepGetTrnTotFVCostByFundByDate = CType(MyBase.Tables("pGetTrnTotFVCostByFundByDate"),pGetTrnTotFVCostByFundByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetTrnTotFVCostByFundByDate) Is Nothing) Then
                Me.tablepGetTrnTotFVCostByFundByDate.InitVars
            End If
        End If
        Me.tablepGetMVFCByAssetClass = CType(MyBase.Tables("pGetMVFCByAssetClass"),pGetMVFCByAssetClassDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetMVFCByAssetClass) Is Nothing) Then
                Me.tablepGetMVFCByAssetClass.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnFundBrokerExp = CType(MyBase.Tables("pBoDORDAVIOPositionTrnFundBrokerExp"),pBoDORDAVIOPositionTrnFundBrokerExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnFundBrokerExp) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnFundBrokerExp.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnComBrokerExp = CType(MyBase.Tables("pBoDORDAVIOPositionTrnComBrokerExp"),pBoDORDAVIOPositionTrnComBrokerExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnComBrokerExp) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnComBrokerExp.InitVars
            End If
        End If
        Me.tablesp_TaxGainsDisposalByFund = CType(MyBase.Tables("sp_TaxGainsDisposalByFund"),sp_TaxGainsDisposalByFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_TaxGainsDisposalByFund) Is Nothing) Then
                Me.tablesp_TaxGainsDisposalByFund.InitVars
            End If
        End If
        Me.tablesp_GetFinYearStart = CType(MyBase.Tables("sp_GetFinYearStart"),sp_GetFinYearStartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetFinYearStart) Is Nothing) Then
                Me.tablesp_GetFinYearStart.InitVars
            End If
        End If
        Me.tablesp_GetFinYearEnd = CType(MyBase.Tables("sp_GetFinYearEnd"),sp_GetFinYearEndDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetFinYearEnd) Is Nothing) Then
                Me.tablesp_GetFinYearEnd.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOSettlementMasterDetailSelect = CType(MyBase.Tables("pBoDORDAVIOSettlementMasterDetailSelect"),pBoDORDAVIOSettlementMasterDetailSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOSettlementMasterDetailSelect) Is Nothing) Then
                Me.tablepBoDORDAVIOSettlementMasterDetailSelect.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnLookUp = CType(MyBase.Tables("pBoDORDAVIOPositionTrnLookUp"),pBoDORDAVIOPositionTrnLookUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnLookUp) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnLookUp.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstGetRetainProfit = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstGetRetainProfit"),pBoDORDAVIODailyTrialBalanceMstGetRetainProfitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstGetRetainProfit) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstGetRetainProfit.InitVars
            End If
        End If
        Me.tablev_BoDORDAVIODailyTBMst = CType(MyBase.Tables("v_BoDORDAVIODailyTBMst"),v_BoDORDAVIODailyTBMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_BoDORDAVIODailyTBMst) Is Nothing) Then
                Me.tablev_BoDORDAVIODailyTBMst.InitVars
            End If
        End If
        Me.tablepv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL = CType(MyBase.Tables("pv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL"),pv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL) Is Nothing) Then
                Me.tablepv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL.InitVars
            End If
        End If
        Me.tablepv_BoDORDAVIODailyTBMstEndOfYearRollover = CType(MyBase.Tables("pv_BoDORDAVIODailyTBMstEndOfYearRollover"),pv_BoDORDAVIODailyTBMstEndOfYearRolloverDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_BoDORDAVIODailyTBMstEndOfYearRollover) Is Nothing) Then
                Me.tablepv_BoDORDAVIODailyTBMstEndOfYearRollover.InitVars
            End If
        End If
        Me.tableBoAAACPExpoHst = CType(MyBase.Tables("BoAAACPExpoHst"),BoAAACPExpoHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAACPExpoHst) Is Nothing) Then
                Me.tableBoAAACPExpoHst.InitVars
            End If
        End If
        Me.tableBoAAACPExpoMst = CType(MyBase.Tables("BoAAACPExpoMst"),BoAAACPExpoMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAACPExpoMst) Is Nothing) Then
                Me.tableBoAAACPExpoMst.InitVars
            End If
        End If
        Me.tablesp_GenAccountMovement = CType(MyBase.Tables("sp_GenAccountMovement"),sp_GenAccountMovementDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenAccountMovement) Is Nothing) Then
                Me.tablesp_GenAccountMovement.InitVars
            End If
        End If
        Me.tablesp_AccountMovement = CType(MyBase.Tables("sp_AccountMovement"),sp_AccountMovementDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccountMovement) Is Nothing) Then
                Me.tablesp_AccountMovement.InitVars
            End If
        End If
        Me.tablesp_AccMovementDtl = CType(MyBase.Tables("sp_AccMovementDtl"),sp_AccMovementDtlDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccMovementDtl) Is Nothing) Then
                Me.tablesp_AccMovementDtl.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlag = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByCashFlag"),pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlag) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlag.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll"),pBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRollDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOSettlementTrnSelectTotRoundingAdj = CType(MyBase.Tables("pBoDORDAVIOSettlementTrnSelectTotRoundingAdj"),pBoDORDAVIOSettlementTrnSelectTotRoundingAdjDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOSettlementTrnSelectTotRoundingAdj) Is Nothing) Then
                Me.tablepBoDORDAVIOSettlementTrnSelectTotRoundingAdj.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectActiveFundList = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectActiveFundList"),pBoDORDAVIOPositionMstHstSelectActiveFundListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectActiveFundList) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectActiveFundList.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOManualJournalTrnSelectExpImp = CType(MyBase.Tables("pBoDORDAVIOManualJournalTrnSelectExpImp"),pBoDORDAVIOManualJournalTrnSelectExpImpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOManualJournalTrnSelectExpImp) Is Nothing) Then
                Me.tablepBoDORDAVIOManualJournalTrnSelectExpImp.InitVars
            End If
        End If
        Me.tablepGetLimitPercentage = CType(MyBase.Tables("pGetLimitPercentage"),pGetLimitPercentageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetLimitPercentage) Is Nothing) Then
                Me.tablepGetLimitPercentage.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstGenerateTB = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstGenerateTB"),pBoDORDAVIODailyTrialBalanceMstGenerateTBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstGenerateTB) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstGenerateTB.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOSettlementTrnSelectSumGains = CType(MyBase.Tables("pBoDORDAVIOSettlementTrnSelectSumGains"),pBoDORDAVIOSettlementTrnSelectSumGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOSettlementTrnSelectSumGains) Is Nothing) Then
                Me.tablepBoDORDAVIOSettlementTrnSelectSumGains.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnSelectSumGains = CType(MyBase.Tables("pBoDORDAVIOPositionTrnSelectSumGains"),pBoDORDAVIOPositionTrnSelectSumGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnSelectSumGains) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnSelectSumGains.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID"),pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID.InitVars
            End If
        End If
        Me.tablesp_SYSAccCheckingTool = CType(MyBase.Tables("sp_SYSAccCheckingTool"),sp_SYSAccCheckingToolDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_SYSAccCheckingTool) Is Nothing) Then
                Me.tablesp_SYSAccCheckingTool.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstEOYRolling = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstEOYRolling"),pBoDORDAVIODailyTrialBalanceMstEOYRollingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstEOYRolling) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstEOYRolling.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID = CType(MyBase.Tables("pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID"),pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID) Is Nothing) Then
                Me.tablepBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock"),pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTrnCheckTran = CType(MyBase.Tables("pBoDORDAVIOPositionTrnCheckTran"),pBoDORDAVIOPositionTrnCheckTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTrnCheckTran) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTrnCheckTran.InitVars
            End If
        End If
        Me.tablesp_CheckInvalidTran_PriceThresHold = CType(MyBase.Tables("sp_CheckInvalidTran_PriceThresHold"),sp_CheckInvalidTran_PriceThresHoldDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CheckInvalidTran_PriceThresHold) Is Nothing) Then
                Me.tablesp_CheckInvalidTran_PriceThresHold.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetDerHoldingSelect"),pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetDerHoldingSelect.InitVars
            End If
        End If
        Me.tablepPriceChangeCheck = CType(MyBase.Tables("pPriceChangeCheck"),pPriceChangeCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepPriceChangeCheck) Is Nothing) Then
                Me.tablepPriceChangeCheck.InitVars
            End If
        End If
        Me.tablesp_GetRebateAmtList = CType(MyBase.Tables("sp_GetRebateAmtList"),sp_GetRebateAmtListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetRebateAmtList) Is Nothing) Then
                Me.tablesp_GetRebateAmtList.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetBidHoldingSelect = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetBidHoldingSelect"),pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetBidHoldingSelect) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetBidHoldingSelect.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheck = CType(MyBase.Tables("sp_EodPriceCheck"),sp_EodPriceCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheck) Is Nothing) Then
                Me.tablesp_EodPriceCheck.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckBND = CType(MyBase.Tables("sp_EodPriceCheckBND"),sp_EodPriceCheckBNDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckBND) Is Nothing) Then
                Me.tablesp_EodPriceCheckBND.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectPerfAttrData = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectPerfAttrData"),pBoDORDAVIOPositionMstHstSelectPerfAttrDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectPerfAttrData) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectPerfAttrData.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectBndSPMat = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectBndSPMat"),pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectBndSPMat) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectBndSPMat.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetBNDHolding = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetBNDHolding"),pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetBNDHolding) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetBNDHolding.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail"),pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect"),pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetEqtHoldingSelect.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock"),pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetCashHoldingSelect"),pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetCashHoldingSelect.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectCurCorp = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectCurCorp"),pBoDORDAVIOPositionMstHstSelectCurCorpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectCurCorp) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectCurCorp.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock"),pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock.InitVars
            End If
        End If
        Me.tableCheckRecordCount = CType(MyBase.Tables("CheckRecordCount"),CheckRecordCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheckRecordCount) Is Nothing) Then
                Me.tableCheckRecordCount.InitVars
            End If
        End If
        Me.tablev_BoDORDAVIOSettlementTrnReversal = CType(MyBase.Tables("v_BoDORDAVIOSettlementTrnReversal"),v_BoDORDAVIOSettlementTrnReversalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_BoDORDAVIOSettlementTrnReversal) Is Nothing) Then
                Me.tablev_BoDORDAVIOSettlementTrnReversal.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock"),pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock.InitVars
            End If
        End If
        Me.tablesp_EodExchangeCheckDCI = CType(MyBase.Tables("sp_EodExchangeCheckDCI"),sp_EodExchangeCheckDCIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodExchangeCheckDCI) Is Nothing) Then
                Me.tablesp_EodExchangeCheckDCI.InitVars
            End If
        End If
        Me.tablesp_EodLCDCheckBND = CType(MyBase.Tables("sp_EodLCDCheckBND"),sp_EodLCDCheckBNDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodLCDCheckBND) Is Nothing) Then
                Me.tablesp_EodLCDCheckBND.InitVars
            End If
        End If
        Me.tablesp_EodPYTMCheckBND = CType(MyBase.Tables("sp_EodPYTMCheckBND"),sp_EodPYTMCheckBNDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPYTMCheckBND) Is Nothing) Then
                Me.tablesp_EodPYTMCheckBND.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckDCF = CType(MyBase.Tables("sp_EodPriceCheckDCF"),sp_EodPriceCheckDCFDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckDCF) Is Nothing) Then
                Me.tablesp_EodPriceCheckDCF.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity"),pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity.InitVars
            End If
        End If
        Me.tableBoDORDAVIOMasterExt = CType(MyBase.Tables("BoDORDAVIOMasterExt"),BoDORDAVIOMasterExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOMasterExt) Is Nothing) Then
                Me.tableBoDORDAVIOMasterExt.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckIRS = CType(MyBase.Tables("sp_EodPriceCheckIRS"),sp_EodPriceCheckIRSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckIRS) Is Nothing) Then
                Me.tablesp_EodPriceCheckIRS.InitVars
            End If
        End If
        Me.tablesp_EodZeroPriceCheckPDT = CType(MyBase.Tables("sp_EodZeroPriceCheckPDT"),sp_EodZeroPriceCheckPDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodZeroPriceCheckPDT) Is Nothing) Then
                Me.tablesp_EodZeroPriceCheckPDT.InitVars
            End If
        End If
        Me.tableBoDORDAVIOMasterExtHst = CType(MyBase.Tables("BoDORDAVIOMasterExtHst"),BoDORDAVIOMasterExtHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOMasterExtHst) Is Nothing) Then
                Me.tableBoDORDAVIOMasterExtHst.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstExtHst = CType(MyBase.Tables("pvBoDORDAVIOPositionMstExtHst"),pvBoDORDAVIOPositionMstExtHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstExtHst) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstExtHst.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIODailyTrialBalanceMstGetGST = CType(MyBase.Tables("pvBoDORDAVIODailyTrialBalanceMstGetGST"),pvBoDORDAVIODailyTrialBalanceMstGetGSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIODailyTrialBalanceMstGetGST) Is Nothing) Then
                Me.tablepvBoDORDAVIODailyTrialBalanceMstGetGST.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding"),pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionTranSettMasterDetailSelect = CType(MyBase.Tables("pBoDORDAVIOPositionTranSettMasterDetailSelect"),pBoDORDAVIOPositionTranSettMasterDetailSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionTranSettMasterDetailSelect) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionTranSettMasterDetailSelect.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionSettMasterDetailSelect = CType(MyBase.Tables("pBoDORDAVIOPositionSettMasterDetailSelect"),pBoDORDAVIOPositionSettMasterDetailSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionSettMasterDetailSelect) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionSettMasterDetailSelect.InitVars
            End If
        End If
        Me.tablesp_EodExchangeCheck = CType(MyBase.Tables("sp_EodExchangeCheck"),sp_EodExchangeCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodExchangeCheck) Is Nothing) Then
                Me.tablesp_EodExchangeCheck.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding"),pvBoDORDAVIOPositionMstHstSelectCurrentUTFHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding.InitVars
            End If
        End If
        Me.tablesp_UpdateAccType = CType(MyBase.Tables("sp_UpdateAccType"),sp_UpdateAccTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateAccType) Is Nothing) Then
                Me.tablesp_UpdateAccType.InitVars
            End If
        End If
        Me.tablesp_EodPriceCheckDLN = CType(MyBase.Tables("sp_EodPriceCheckDLN"),sp_EodPriceCheckDLNDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodPriceCheckDLN) Is Nothing) Then
                Me.tablesp_EodPriceCheckDLN.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL = CType(MyBase.Tables("BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL"),BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL) Is Nothing) Then
                Me.tableBoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL.InitVars
            End If
        End If
        Me.tablesp_UpdateStockCode = CType(MyBase.Tables("sp_UpdateStockCode"),sp_UpdateStockCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateStockCode) Is Nothing) Then
                Me.tablesp_UpdateStockCode.InitVars
            End If
        End If
        Me.tableBoDORDAVIOCashFXAvgCostHst = CType(MyBase.Tables("BoDORDAVIOCashFXAvgCostHst"),BoDORDAVIOCashFXAvgCostHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOCashFXAvgCostHst) Is Nothing) Then
                Me.tableBoDORDAVIOCashFXAvgCostHst.InitVars
            End If
        End If
        Me.tablespGenCashFXAvgCost = CType(MyBase.Tables("spGenCashFXAvgCost"),spGenCashFXAvgCostDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGenCashFXAvgCost) Is Nothing) Then
                Me.tablespGenCashFXAvgCost.InitVars
            End If
        End If
        Me.tablespGetPortHoldingMatch = CType(MyBase.Tables("spGetPortHoldingMatch"),spGetPortHoldingMatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetPortHoldingMatch) Is Nothing) Then
                Me.tablespGetPortHoldingMatch.InitVars
            End If
        End If
        Me.tableBoDORDAVIOManualJournalTrn = CType(MyBase.Tables("BoDORDAVIOManualJournalTrn"),BoDORDAVIOManualJournalTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOManualJournalTrn) Is Nothing) Then
                Me.tableBoDORDAVIOManualJournalTrn.InitVars
            End If
        End If
        Me.tableBoDORDAVIOSettlementTrn = CType(MyBase.Tables("BoDORDAVIOSettlementTrn"),BoDORDAVIOSettlementTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOSettlementTrn) Is Nothing) Then
                Me.tableBoDORDAVIOSettlementTrn.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail"),pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail.InitVars
            End If
        End If
        Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC = CType(MyBase.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC"),pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC) Is Nothing) Then
                Me.tablepBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC.InitVars
            End If
        End If
        Me.tablesp_EodCurveCheckDCF = CType(MyBase.Tables("sp_EodCurveCheckDCF"),sp_EodCurveCheckDCFDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodCurveCheckDCF) Is Nothing) Then
                Me.tablesp_EodCurveCheckDCF.InitVars
            End If
        End If
        Me.tablev_BoDORDAVIOPositionTrn = CType(MyBase.Tables("v_BoDORDAVIOPositionTrn"),v_BoDORDAVIOPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_BoDORDAVIOPositionTrn) Is Nothing) Then
                Me.tablev_BoDORDAVIOPositionTrn.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionTrnGetTrnMstExt = CType(MyBase.Tables("pvBoDORDAVIOPositionTrnGetTrnMstExt"),pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionTrnGetTrnMstExt) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionTrnGetTrnMstExt.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetBndHoldingSelect = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetBndHoldingSelect"),pvBoDORDAVIOPositionMstHstGetBndHoldingSelectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetBndHoldingSelect) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetBndHoldingSelect.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOSettTran = CType(MyBase.Tables("pBoDORDAVIOSettTran"),pBoDORDAVIOSettTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOSettTran) Is Nothing) Then
                Me.tablepBoDORDAVIOSettTran.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectMstNProdDetail = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectMstNProdDetail"),pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectMstNProdDetail) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectMstNProdDetail.InitVars
            End If
        End If
        Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionSdf = CType(MyBase.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionSdf"),aaDORDAVIOBankAccountOmnibusGrpExceptionSdfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionSdf) Is Nothing) Then
                Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionSdf.InitVars
            End If
        End If
        Me.tablespTransferFXGains = CType(MyBase.Tables("spTransferFXGains"),spTransferFXGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespTransferFXGains) Is Nothing) Then
                Me.tablespTransferFXGains.InitVars
            End If
        End If
        Me.tableBoAAAPHMTrn = CType(MyBase.Tables("BoAAAPHMTrn"),BoAAAPHMTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMTrn) Is Nothing) Then
                Me.tableBoAAAPHMTrn.InitVars
            End If
        End If
        Me.tableBoAAAPHMExcelCol = CType(MyBase.Tables("BoAAAPHMExcelCol"),BoAAAPHMExcelColDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMExcelCol) Is Nothing) Then
                Me.tableBoAAAPHMExcelCol.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity"),pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund"),pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund.InitVars
            End If
        End If
        Me.tablev_BoDORDAVIOPositionMstHst = CType(MyBase.Tables("v_BoDORDAVIOPositionMstHst"),v_BoDORDAVIOPositionMstHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_BoDORDAVIOPositionMstHst) Is Nothing) Then
                Me.tablev_BoDORDAVIOPositionMstHst.InitVars
            End If
        End If
        Me.tablespRollByProduct = CType(MyBase.Tables("spRollByProduct"),spRollByProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollByProduct) Is Nothing) Then
                Me.tablespRollByProduct.InitVars
            End If
        End If
        Me.tablespUpdateMstByEventID = CType(MyBase.Tables("spUpdateMstByEventID"),spUpdateMstByEventIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateMstByEventID) Is Nothing) Then
                Me.tablespUpdateMstByEventID.InitVars
            End If
        End If
        Me.tablepBoDORDAVIONavTwrrHst_BloombergAIM = CType(MyBase.Tables("pBoDORDAVIONavTwrrHst_BloombergAIM"),pBoDORDAVIONavTwrrHst_BloombergAIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIONavTwrrHst_BloombergAIM) Is Nothing) Then
                Me.tablepBoDORDAVIONavTwrrHst_BloombergAIM.InitVars
            End If
        End If
        Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity = CType(MyBase.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity"),spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity) Is Nothing) Then
                Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InitVars
            End If
        End If
        Me.tablesp_GetBloombergIntegrationPosition = CType(MyBase.Tables("sp_GetBloombergIntegrationPosition"),sp_GetBloombergIntegrationPositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetBloombergIntegrationPosition) Is Nothing) Then
                Me.tablesp_GetBloombergIntegrationPosition.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPositionMstHst = CType(MyBase.Tables("BoDORDAVIOPositionMstHst"),BoDORDAVIOPositionMstHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPositionMstHst) Is Nothing) Then
                Me.tableBoDORDAVIOPositionMstHst.InitVars
            End If
        End If
        Me.tableBoDORDAVIOPositionTrn = CType(MyBase.Tables("BoDORDAVIOPositionTrn"),BoDORDAVIOPositionTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIOPositionTrn) Is Nothing) Then
                Me.tableBoDORDAVIOPositionTrn.InitVars
            End If
        End If
        Me.tablesp_GetMstDistinctByFundStockMasterID = CType(MyBase.Tables("sp_GetMstDistinctByFundStockMasterID"),sp_GetMstDistinctByFundStockMasterIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetMstDistinctByFundStockMasterID) Is Nothing) Then
                Me.tablesp_GetMstDistinctByFundStockMasterID.InitVars
            End If
        End If
        Me.tablesp_EodValMethod_Main = CType(MyBase.Tables("sp_EodValMethod_Main"),sp_EodValMethod_MainDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EodValMethod_Main) Is Nothing) Then
                Me.tablesp_EodValMethod_Main.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(MyBase.Tables("pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID"),pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.InitVars
            End If
        End If
        Me.tableBoDORDAVIODailyTrialBalanceMst = CType(MyBase.Tables("BoDORDAVIODailyTrialBalanceMst"),BoDORDAVIODailyTrialBalanceMstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIODailyTrialBalanceMst) Is Nothing) Then
                Me.tableBoDORDAVIODailyTrialBalanceMst.InitVars
            End If
        End If
        Me.tablepBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal = CType(MyBase.Tables("pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal"),pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal) Is Nothing) Then
                Me.tablepBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal.InitVars
            End If
        End If
        Me.tablespFOAAATrnProcess = CType(MyBase.Tables("spFOAAATrnProcess"),spFOAAATrnProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnProcess) Is Nothing) Then
                Me.tablespFOAAATrnProcess.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionTrnGetFWDTrnList = CType(MyBase.Tables("pvBoDORDAVIOPositionTrnGetFWDTrnList"),pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionTrnGetFWDTrnList) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionTrnGetFWDTrnList.InitVars
            End If
        End If
        Me.tablespFOAAATrnProcessMJ = CType(MyBase.Tables("spFOAAATrnProcessMJ"),spFOAAATrnProcessMJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnProcessMJ) Is Nothing) Then
                Me.tablespFOAAATrnProcessMJ.InitVars
            End If
        End If
        Me.tablespXenosFWDMaturityRecon = CType(MyBase.Tables("spXenosFWDMaturityRecon"),spXenosFWDMaturityReconDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespXenosFWDMaturityRecon) Is Nothing) Then
                Me.tablespXenosFWDMaturityRecon.InitVars
            End If
        End If
        Me.tableBoAAAPHMTempTrn = CType(MyBase.Tables("BoAAAPHMTempTrn"),BoAAAPHMTempTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAPHMTempTrn) Is Nothing) Then
                Me.tableBoAAAPHMTempTrn.InitVars
            End If
        End If
        Me.tableBoDORDAVIONavTwrrHst = CType(MyBase.Tables("BoDORDAVIONavTwrrHst"),BoDORDAVIONavTwrrHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoDORDAVIONavTwrrHst) Is Nothing) Then
                Me.tableBoDORDAVIONavTwrrHst.InitVars
            End If
        End If
        Me.tablespUpdateTrnDefLCDNCDMatDate = CType(MyBase.Tables("spUpdateTrnDefLCDNCDMatDate"),spUpdateTrnDefLCDNCDMatDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateTrnDefLCDNCDMatDate) Is Nothing) Then
                Me.tablespUpdateTrnDefLCDNCDMatDate.InitVars
            End If
        End If
        Me.tablesp_BoHoldingCheck = CType(MyBase.Tables("sp_BoHoldingCheck"),sp_BoHoldingCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoHoldingCheck) Is Nothing) Then
                Me.tablesp_BoHoldingCheck.InitVars
            End If
        End If
        Me.tablepv_BoDORDAVIOPositionTrnSelectUnSettleTrn = CType(MyBase.Tables("pv_BoDORDAVIOPositionTrnSelectUnSettleTrn"),pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepv_BoDORDAVIOPositionTrnSelectUnSettleTrn) Is Nothing) Then
                Me.tablepv_BoDORDAVIOPositionTrnSelectUnSettleTrn.InitVars
            End If
        End If
        Me.tablespFOAAATrnBatchProcessEQTAvg = CType(MyBase.Tables("spFOAAATrnBatchProcessEQTAvg"),spFOAAATrnBatchProcessEQTAvgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespFOAAATrnBatchProcessEQTAvg) Is Nothing) Then
                Me.tablespFOAAATrnBatchProcessEQTAvg.InitVars
            End If
        End If
        Me.tablesp_BBG_EFMTranCsh = CType(MyBase.Tables("sp_BBG_EFMTranCsh"),sp_BBG_EFMTranCshDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BBG_EFMTranCsh) Is Nothing) Then
                Me.tablesp_BBG_EFMTranCsh.InitVars
            End If
        End If
        Me.tablesp_ALD_DailyPosition = CType(MyBase.Tables("sp_ALD_DailyPosition"),sp_ALD_DailyPositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_ALD_DailyPosition) Is Nothing) Then
                Me.tablesp_ALD_DailyPosition.InitVars
            End If
        End If
        Me.tablesp_MBB_DailyTransaction = CType(MyBase.Tables("sp_MBB_DailyTransaction"),sp_MBB_DailyTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_MBB_DailyTransaction) Is Nothing) Then
                Me.tablesp_MBB_DailyTransaction.InitVars
            End If
        End If
        Me.tablesp_BBG_EFMTranBndEqtCis = CType(MyBase.Tables("sp_BBG_EFMTranBndEqtCis"),sp_BBG_EFMTranBndEqtCisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BBG_EFMTranBndEqtCis) Is Nothing) Then
                Me.tablesp_BBG_EFMTranBndEqtCis.InitVars
            End If
        End If
        Me.tablesp_BBG_EFMTranCis = CType(MyBase.Tables("sp_BBG_EFMTranCis"),sp_BBG_EFMTranCisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BBG_EFMTranCis) Is Nothing) Then
                Me.tablesp_BBG_EFMTranCis.InitVars
            End If
        End If
        Me.table_RadarAuditTrn = CType(MyBase.Tables("_RadarAuditTrn"),_RadarAuditTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.table_RadarAuditTrn) Is Nothing) Then
                Me.table_RadarAuditTrn.InitVars
            End If
        End If
        Me.tablespRollTB = CType(MyBase.Tables("spRollTB"),spRollTBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollTB) Is Nothing) Then
                Me.tablespRollTB.InitVars
            End If
        End If
        Me.tablesp_UpdateRatingStageFrmBPAMStatic = CType(MyBase.Tables("sp_UpdateRatingStageFrmBPAMStatic"),sp_UpdateRatingStageFrmBPAMStaticDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateRatingStageFrmBPAMStatic) Is Nothing) Then
                Me.tablesp_UpdateRatingStageFrmBPAMStatic.InitVars
            End If
        End If
        Me.tablesp_UpdateBNDStagePdfHst = CType(MyBase.Tables("sp_UpdateBNDStagePdfHst"),sp_UpdateBNDStagePdfHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateBNDStagePdfHst) Is Nothing) Then
                Me.tablesp_UpdateBNDStagePdfHst.InitVars
            End If
        End If
        Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentGENHolding = CType(MyBase.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentGENHolding"),pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentGENHolding) Is Nothing) Then
                Me.tablepvBoDORDAVIOPositionMstHstSelectCurrentGENHolding.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
