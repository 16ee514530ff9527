Option Strict Off
Option Explicit On

Namespace RiskkSvc
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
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
            If (Not (ds.Tables("BoDORDAVIOAttributionWrk")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOAttributionWrkDataTable(ds.Tables("BoDORDAVIOAttributionWrk")))
            End If
            If (Not (ds.Tables("pGetTotFVByFund")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTotFVByFundDataTable(ds.Tables("pGetTotFVByFund")))
            End If
            If (Not (ds.Tables("pGetTotFVByFundByDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTotFVByFundByDateDataTable(ds.Tables("pGetTotFVByFundByDate")))
            End If
            If (Not (ds.Tables("BoDORDAVIODailyTrialBalanceMstTBCheck")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIODailyTrialBalanceMstTBCheckDataTable(ds.Tables("BoDORDAVIODailyTrialBalanceMstTBCheck")))
            End If
            If (Not (ds.Tables("TBCashFlagItem")) Is Nothing) Then
                MyBase.Tables.Add(New TBCashFlagItemDataTable(ds.Tables("TBCashFlagItem")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnSelectNetProceedSCMtm")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnSelectNetProceedSCMtmDataTable(ds.Tables("pBoDORDAVIOPositionTrnSelectNetProceedSCMtm")))
            End If
            If (Not (ds.Tables("pGetTrnTotFVCostByFundByDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTrnTotFVCostByFundByDateDataTable(ds.Tables("pGetTrnTotFVCostByFundByDate")))
            End If
            If (Not (ds.Tables("pGetMVFCByAssetClass")) Is Nothing) Then
                MyBase.Tables.Add(New pGetMVFCByAssetClassDataTable(ds.Tables("pGetMVFCByAssetClass")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnFundBrokerExp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnFundBrokerExpDataTable(ds.Tables("pBoDORDAVIOPositionTrnFundBrokerExp")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnComBrokerExp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnComBrokerExpDataTable(ds.Tables("pBoDORDAVIOPositionTrnComBrokerExp")))
            End If
            If (Not (ds.Tables("sp_TaxGainsDisposalByFund")) Is Nothing) Then
                MyBase.Tables.Add(New sp_TaxGainsDisposalByFundDataTable(ds.Tables("sp_TaxGainsDisposalByFund")))
            End If
            If (Not (ds.Tables("sp_GetFinYearStart")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetFinYearStartDataTable(ds.Tables("sp_GetFinYearStart")))
            End If
            If (Not (ds.Tables("sp_GetFinYearEnd")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetFinYearEndDataTable(ds.Tables("sp_GetFinYearEnd")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOSettlementMasterDetailSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOSettlementMasterDetailSelectDataTable(ds.Tables("pBoDORDAVIOSettlementMasterDetailSelect")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnLookUpDataTable(ds.Tables("pBoDORDAVIOPositionTrnLookUp")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstGetRetainProfit")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstGetRetainProfitDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstGetRetainProfit")))
            End If
            If (Not (ds.Tables("v_BoDORDAVIODailyTBMst")) Is Nothing) Then
                MyBase.Tables.Add(New v_BoDORDAVIODailyTBMstDataTable(ds.Tables("v_BoDORDAVIODailyTBMst")))
            End If
            If (Not (ds.Tables("pv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL")) Is Nothing) Then
                MyBase.Tables.Add(New pv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGLDataTable(ds.Tables("pv_BoDORDAVIODailyTBMstGetLstYearUnrealisedGL")))
            End If
            If (Not (ds.Tables("pv_BoDORDAVIODailyTBMstEndOfYearRollover")) Is Nothing) Then
                MyBase.Tables.Add(New pv_BoDORDAVIODailyTBMstEndOfYearRolloverDataTable(ds.Tables("pv_BoDORDAVIODailyTBMstEndOfYearRollover")))
            End If
            If (Not (ds.Tables("BoAAACPExpoHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAACPExpoHstDataTable(ds.Tables("BoAAACPExpoHst")))
            End If
            If (Not (ds.Tables("BoAAACPExpoMst")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAACPExpoMstDataTable(ds.Tables("BoAAACPExpoMst")))
            End If
            If (Not (ds.Tables("sp_GenAccountMovement")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenAccountMovementDataTable(ds.Tables("sp_GenAccountMovement")))
            End If
            If (Not (ds.Tables("sp_AccountMovement")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccountMovementDataTable(ds.Tables("sp_AccountMovement")))
            End If
            If (Not (ds.Tables("sp_AccMovementDtl")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccMovementDtlDataTable(ds.Tables("sp_AccMovementDtl")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByCashFlag")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByCashFlag")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRollDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstGetLstTB4EOYRoll")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOSettlementTrnSelectTotRoundingAdj")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOSettlementTrnSelectTotRoundingAdjDataTable(ds.Tables("pBoDORDAVIOSettlementTrnSelectTotRoundingAdj")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectActiveFundList")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectActiveFundListDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectActiveFundList")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOManualJournalTrnSelectExpImp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOManualJournalTrnSelectExpImpDataTable(ds.Tables("pBoDORDAVIOManualJournalTrnSelectExpImp")))
            End If
            If (Not (ds.Tables("pGetLimitPercentage")) Is Nothing) Then
                MyBase.Tables.Add(New pGetLimitPercentageDataTable(ds.Tables("pGetLimitPercentage")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstGenerateTB")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstGenerateTBDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstGenerateTB")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOSettlementTrnSelectSumGains")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOSettlementTrnSelectSumGainsDataTable(ds.Tables("pBoDORDAVIOSettlementTrnSelectSumGains")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnSelectSumGains")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnSelectSumGainsDataTable(ds.Tables("pBoDORDAVIOPositionTrnSelectSumGains")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2IDDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByRptGrp2ID")))
            End If
            If (Not (ds.Tables("sp_SYSAccCheckingTool")) Is Nothing) Then
                MyBase.Tables.Add(New sp_SYSAccCheckingToolDataTable(ds.Tables("sp_SYSAccCheckingTool")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstEOYRolling")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstEOYRollingDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstEOYRolling")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleIDDataTable(ds.Tables("pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleID")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStockDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStock")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTrnCheckTran")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTrnCheckTranDataTable(ds.Tables("pBoDORDAVIOPositionTrnCheckTran")))
            End If
            If (Not (ds.Tables("sp_CheckInvalidTran_PriceThresHold")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CheckInvalidTran_PriceThresHoldDataTable(ds.Tables("sp_CheckInvalidTran_PriceThresHold")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetDerHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetDerHoldingSelectDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetDerHoldingSelect")))
            End If
            If (Not (ds.Tables("pPriceChangeCheck")) Is Nothing) Then
                MyBase.Tables.Add(New pPriceChangeCheckDataTable(ds.Tables("pPriceChangeCheck")))
            End If
            If (Not (ds.Tables("sp_GetRebateAmtList")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetRebateAmtListDataTable(ds.Tables("sp_GetRebateAmtList")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetBidHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetBidHoldingSelect")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckDataTable(ds.Tables("sp_EodPriceCheck")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckBND")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckBNDDataTable(ds.Tables("sp_EodPriceCheckBND")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectPerfAttrData")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectPerfAttrDataDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectPerfAttrData")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectBndSPMat")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectBndSPMatDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectBndSPMat")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetBNDHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetBNDHolding")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetailDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassDetail")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetEqtHoldingSelectDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetEqtHoldingSelect")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStock")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetCashHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetCashHoldingSelect")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectCurCorp")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectCurCorpDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectCurCorp")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStock")))
            End If
            If (Not (ds.Tables("CheckRecordCount")) Is Nothing) Then
                MyBase.Tables.Add(New CheckRecordCountDataTable(ds.Tables("CheckRecordCount")))
            End If
            If (Not (ds.Tables("v_BoDORDAVIOSettlementTrnReversal")) Is Nothing) Then
                MyBase.Tables.Add(New v_BoDORDAVIOSettlementTrnReversalDataTable(ds.Tables("v_BoDORDAVIOSettlementTrnReversal")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStock")))
            End If
            If (Not (ds.Tables("sp_EodExchangeCheckDCI")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodExchangeCheckDCIDataTable(ds.Tables("sp_EodExchangeCheckDCI")))
            End If
            If (Not (ds.Tables("sp_EodLCDCheckBND")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodLCDCheckBNDDataTable(ds.Tables("sp_EodLCDCheckBND")))
            End If
            If (Not (ds.Tables("sp_EodPYTMCheckBND")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPYTMCheckBNDDataTable(ds.Tables("sp_EodPYTMCheckBND")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckDCF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckDCFDataTable(ds.Tables("sp_EodPriceCheckDCF")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturityDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturity")))
            End If
            If (Not (ds.Tables("BoDORDAVIOMasterExt")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOMasterExtDataTable(ds.Tables("BoDORDAVIOMasterExt")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckIRS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckIRSDataTable(ds.Tables("sp_EodPriceCheckIRS")))
            End If
            If (Not (ds.Tables("sp_EodZeroPriceCheckPDT")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodZeroPriceCheckPDTDataTable(ds.Tables("sp_EodZeroPriceCheckPDT")))
            End If
            If (Not (ds.Tables("BoDORDAVIOMasterExtHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOMasterExtHstDataTable(ds.Tables("BoDORDAVIOMasterExtHst")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstExtHst")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstExtHstDataTable(ds.Tables("pvBoDORDAVIOPositionMstExtHst")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIODailyTrialBalanceMstGetGST")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIODailyTrialBalanceMstGetGSTDataTable(ds.Tables("pvBoDORDAVIODailyTrialBalanceMstGetGST")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetEqtImpairmentHolding")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionTranSettMasterDetailSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionTranSettMasterDetailSelectDataTable(ds.Tables("pBoDORDAVIOPositionTranSettMasterDetailSelect")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionSettMasterDetailSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionSettMasterDetailSelectDataTable(ds.Tables("pBoDORDAVIOPositionSettMasterDetailSelect")))
            End If
            If (Not (ds.Tables("sp_EodExchangeCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodExchangeCheckDataTable(ds.Tables("sp_EodExchangeCheck")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectCurrentUTFHoldingDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentUTFHolding")))
            End If
            If (Not (ds.Tables("sp_UpdateAccType")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateAccTypeDataTable(ds.Tables("sp_UpdateAccType")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckDLN")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckDLNDataTable(ds.Tables("sp_EodPriceCheckDLN")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLDataTable(ds.Tables("BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBL")))
            End If
            If (Not (ds.Tables("sp_UpdateStockCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateStockCodeDataTable(ds.Tables("sp_UpdateStockCode")))
            End If
            If (Not (ds.Tables("BoDORDAVIOCashFXAvgCostHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOCashFXAvgCostHstDataTable(ds.Tables("BoDORDAVIOCashFXAvgCostHst")))
            End If
            If (Not (ds.Tables("spGenCashFXAvgCost")) Is Nothing) Then
                MyBase.Tables.Add(New spGenCashFXAvgCostDataTable(ds.Tables("spGenCashFXAvgCost")))
            End If
            If (Not (ds.Tables("spGetPortHoldingMatch")) Is Nothing) Then
                MyBase.Tables.Add(New spGetPortHoldingMatchDataTable(ds.Tables("spGetPortHoldingMatch")))
            End If
            If (Not (ds.Tables("BoDORDAVIOManualJournalTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOManualJournalTrnDataTable(ds.Tables("BoDORDAVIOManualJournalTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIOSettlementTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOSettlementTrnDataTable(ds.Tables("BoDORDAVIOSettlementTrn")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetailDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectMVFCByAssetClassMCDetail")))
            End If
            If (Not (ds.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMCDataTable(ds.Tables("pBoDORDAVIODailyTrialBalanceMstSelectByCashFlagMC")))
            End If
            If (Not (ds.Tables("sp_EodCurveCheckDCF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodCurveCheckDCFDataTable(ds.Tables("sp_EodCurveCheckDCF")))
            End If
            If (Not (ds.Tables("v_BoDORDAVIOPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New v_BoDORDAVIOPositionTrnDataTable(ds.Tables("v_BoDORDAVIOPositionTrn")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionTrnGetTrnMstExt")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable(ds.Tables("pvBoDORDAVIOPositionTrnGetTrnMstExt")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetBndHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetBndHoldingSelectDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetBndHoldingSelect")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOSettTran")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOSettTranDataTable(ds.Tables("pBoDORDAVIOSettTran")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectMstNProdDetail")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectMstNProdDetail")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionSdf")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBankAccountOmnibusGrpExceptionSdfDataTable(ds.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionSdf")))
            End If
            If (Not (ds.Tables("spTransferFXGains")) Is Nothing) Then
                MyBase.Tables.Add(New spTransferFXGainsDataTable(ds.Tables("spTransferFXGains")))
            End If
            If (Not (ds.Tables("BoAAAPHMTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAPHMTrnDataTable(ds.Tables("BoAAAPHMTrn")))
            End If
            If (Not (ds.Tables("BoAAAPHMExcelCol")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAPHMExcelColDataTable(ds.Tables("BoAAAPHMExcelCol")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturityDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturity")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFund")))
            End If
            If (Not (ds.Tables("v_BoDORDAVIOPositionMstHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_BoDORDAVIOPositionMstHstDataTable(ds.Tables("v_BoDORDAVIOPositionMstHst")))
            End If
            If (Not (ds.Tables("spRollByProduct")) Is Nothing) Then
                MyBase.Tables.Add(New spRollByProductDataTable(ds.Tables("spRollByProduct")))
            End If
            If (Not (ds.Tables("spUpdateMstByEventID")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateMstByEventIDDataTable(ds.Tables("spUpdateMstByEventID")))
            End If
            If (Not (ds.Tables("pBoDORDAVIONavTwrrHst_BloombergAIM")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIONavTwrrHst_BloombergAIMDataTable(ds.Tables("pBoDORDAVIONavTwrrHst_BloombergAIM")))
            End If
            If (Not (ds.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity")) Is Nothing) Then
                MyBase.Tables.Add(New spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable(ds.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity")))
            End If
            If (Not (ds.Tables("sp_GetBloombergIntegrationPosition")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetBloombergIntegrationPositionDataTable(ds.Tables("sp_GetBloombergIntegrationPosition")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPositionMstHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPositionMstHstDataTable(ds.Tables("BoDORDAVIOPositionMstHst")))
            End If
            If (Not (ds.Tables("BoDORDAVIOPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIOPositionTrnDataTable(ds.Tables("BoDORDAVIOPositionTrn")))
            End If
            If (Not (ds.Tables("sp_GetMstDistinctByFundStockMasterID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMstDistinctByFundStockMasterIDDataTable(ds.Tables("sp_GetMstDistinctByFundStockMasterID")))
            End If
            If (Not (ds.Tables("sp_EodValMethod_Main")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodValMethod_MainDataTable(ds.Tables("sp_EodValMethod_Main")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable(ds.Tables("pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID")))
            End If
            If (Not (ds.Tables("BoDORDAVIODailyTrialBalanceMst")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIODailyTrialBalanceMstDataTable(ds.Tables("BoDORDAVIODailyTrialBalanceMst")))
            End If
            If (Not (ds.Tables("pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal")) Is Nothing) Then
                MyBase.Tables.Add(New pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDealDataTable(ds.Tables("pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDeal")))
            End If
            If (Not (ds.Tables("spFOAAATrnProcess")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnProcessDataTable(ds.Tables("spFOAAATrnProcess")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionTrnGetFWDTrnList")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable(ds.Tables("pvBoDORDAVIOPositionTrnGetFWDTrnList")))
            End If
            If (Not (ds.Tables("spFOAAATrnProcessMJ")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnProcessMJDataTable(ds.Tables("spFOAAATrnProcessMJ")))
            End If
            If (Not (ds.Tables("spXenosFWDMaturityRecon")) Is Nothing) Then
                MyBase.Tables.Add(New spXenosFWDMaturityReconDataTable(ds.Tables("spXenosFWDMaturityRecon")))
            End If
            If (Not (ds.Tables("BoAAAPHMTempTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAPHMTempTrnDataTable(ds.Tables("BoAAAPHMTempTrn")))
            End If
            If (Not (ds.Tables("BoDORDAVIONavTwrrHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoDORDAVIONavTwrrHstDataTable(ds.Tables("BoDORDAVIONavTwrrHst")))
            End If
            If (Not (ds.Tables("spUpdateTrnDefLCDNCDMatDate")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateTrnDefLCDNCDMatDateDataTable(ds.Tables("spUpdateTrnDefLCDNCDMatDate")))
            End If
            If (Not (ds.Tables("sp_BoHoldingCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoHoldingCheckDataTable(ds.Tables("sp_BoHoldingCheck")))
            End If
            If (Not (ds.Tables("pv_BoDORDAVIOPositionTrnSelectUnSettleTrn")) Is Nothing) Then
                MyBase.Tables.Add(New pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable(ds.Tables("pv_BoDORDAVIOPositionTrnSelectUnSettleTrn")))
            End If
            If (Not (ds.Tables("spFOAAATrnBatchProcessEQTAvg")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnBatchProcessEQTAvgDataTable(ds.Tables("spFOAAATrnBatchProcessEQTAvg")))
            End If
            If (Not (ds.Tables("sp_BBG_EFMTranCsh")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BBG_EFMTranCshDataTable(ds.Tables("sp_BBG_EFMTranCsh")))
            End If
            If (Not (ds.Tables("sp_ALD_DailyPosition")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ALD_DailyPositionDataTable(ds.Tables("sp_ALD_DailyPosition")))
            End If
            If (Not (ds.Tables("sp_MBB_DailyTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New sp_MBB_DailyTransactionDataTable(ds.Tables("sp_MBB_DailyTransaction")))
            End If
            If (Not (ds.Tables("sp_BBG_EFMTranBndEqtCis")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BBG_EFMTranBndEqtCisDataTable(ds.Tables("sp_BBG_EFMTranBndEqtCis")))
            End If
            If (Not (ds.Tables("sp_BBG_EFMTranCis")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BBG_EFMTranCisDataTable(ds.Tables("sp_BBG_EFMTranCis")))
            End If
            If (Not (ds.Tables("_RadarAuditTrn")) Is Nothing) Then
                MyBase.Tables.Add(New _RadarAuditTrnDataTable(ds.Tables("_RadarAuditTrn")))
            End If
            If (Not (ds.Tables("spRollTB")) Is Nothing) Then
                MyBase.Tables.Add(New spRollTBDataTable(ds.Tables("spRollTB")))
            End If
            If (Not (ds.Tables("sp_UpdateRatingStageFrmBPAMStatic")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateRatingStageFrmBPAMStaticDataTable(ds.Tables("sp_UpdateRatingStageFrmBPAMStatic")))
            End If
            If (Not (ds.Tables("sp_UpdateBNDStagePdfHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateBNDStagePdfHstDataTable(ds.Tables("sp_UpdateBNDStagePdfHst")))
            End If
            If (Not (ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentGENHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable(ds.Tables("pvBoDORDAVIOPositionMstHstSelectCurrentGENHolding")))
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
    
End Class
    
End Namespace
