' Exposes cash-management queries and updates as service operations, each a thin wrapper that
' builds a typed table adapter, points it at the connection from RiskkCommon.GetConnection, and
' returns the adapter's typed data table or a success flag. Reads scoped to the current company
' pass the shared g_CompanyID into the query themselves. Writes that stamp audit data use the
' shared G_dtSysNow and the caller's security identity name. Larger workflows such as placement
' upload, deal deletion, the limit engine and emailing placement slips are handed to
' ClassRadarCash or ClassCash. UpdateFoCshProposeTrn is the only method that groups several writes
' under one TransactionScope, calling the two propose-deal helpers near the end of the class for
' each qualifying row.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Transactions
Imports ValmeLor
Namespace RiskkSvc
''' <summary>
''' The class declares no fields, so calls are independent of each other: every method creates its
''' own adapter and connection, and nothing is cached between calls.
''' </summary>
Public Class RadarCashService
    Implements IRadarCashService

#Region "---------------Report------------------"
    ''' <summary>
    ''' Sends the place flag, the shared company ID, the fund code, the business date and the
    ''' print-page flag to the report query in that order. The empty table created first is
    ''' discarded and replaced by the table GetData returns, a pattern most reads below repeat.
    ''' </summary>
    Public Function GetRptCashFlowDetails(v_sPlaceFlag As String, ByVal v_sFundCode As String, v_dtBizDate As Date, v_iPrintPageFlag As Integer) As DsProCshFo.sp_RptRCCashFlowDetailsDataTable Implements IRadarCashService.GetRptCashFlowDetails
        Dim DT As New DsProCshFo.sp_RptRCCashFlowDetailsDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_RptRCCashFlowDetailsTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_sPlaceFlag, g_CompanyID, v_sFundCode, v_dtBizDate, v_iPrintPageFlag)
        Return DT
    End Function

    ''' <summary>
    ''' Reads MaxPrintPage from the first row of the result, so the query must return at least one
    ''' row. On an empty result, indexing row zero raises an exception instead of yielding a default
    ''' value.
    ''' </summary>
    Public Function GetMaxPrintPage() As Integer Implements IRadarCashService.GetMaxPrintPage
        Dim DT As New DsProCshFo.sp_GetMaxPrintPageFlagDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GetMaxPrintPageFlagTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData
        Return DT(0).MaxPrintPage
    End Function

    ''' <summary>
    ''' The adapter takes the currency first, then the counterparty code, include flag and date,
    ''' which differs from this method's parameter order. Keep that mapping when changing either
    ''' signature.
    ''' </summary>
    Public Function GetRCashSODCashAvailable(v_sCPCode As String, v_iFOIncludeFlag As Integer, v_dtBizDate As Date, v_sCurrency As String) As DsProCshFo.sp_GenRCSODCashAvailableDataTable Implements IRadarCashService.GetRCashSODCashAvailable
        Dim DT As New DsProCshFo.sp_GenRCSODCashAvailableDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenRCSODCashAvailableTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_sCurrency, v_sCPCode, v_iFOIncludeFlag, v_dtBizDate)
        Return DT
    End Function

    Public Function GetCashByFundCode(v_strFundCode As String) As DsProCshFo.FoCshPositionTrnDataTable Implements IRadarCashService.GetCashByFundCode
        Dim DT As New DsProCshFo.FoCshPositionTrnDataTable
        Dim TA As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByFundCode(v_strFundCode)
        Return DT
    End Function

    ''' <summary>
    ''' Returns the adapter's table directly, without the placeholder table the other reads create.
    ''' </summary>
    Public Function GetAllPlacementExceptCbyFundGrpCode(v_sFundGrpCode As String) As DsProCshFo.FoCshPositionTrnDataTable Implements IRadarCashService.GetAllPlacementExceptCbyFundGrpCode
        Dim TA As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetAllDataExceptCbyFundGrpCode(v_sFundGrpCode)
    End Function

    ''' <summary>
    ''' The adapter expects the history date before the fund group code, the reverse of this
    ''' method's signature.
    ''' </summary>
    Public Function GetCshMstFundView(v_sFundGrpCode As String, v_dtHistoryDate As Date) As DsProCshFo.GetCshMstFundViewDataTable Implements IRadarCashService.GetCshMstFundView
        Dim TA As New DsProCshFoTableAdapters.GetCshMstFundViewTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetCshMstFundView(v_dtHistoryDate, v_sFundGrpCode)
    End Function

    Public Function GetCashByFundGrp(v_sFundGrp As String) As DsProCshFo.FoCshFundViewDataTable Implements IRadarCashService.GetCashByFundGrp
        Dim TA As New DsProCshFoTableAdapters.FoCshFundViewTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetDataByFundView(v_sFundGrp)
    End Function

    ''' <summary>
    ''' Reads from the general back-office dataset rather than the cash dataset. The business date,
    ''' history date and currency pass through in the caller's order.
    ''' </summary>
    Public Function GetCshProposeDealMatureToday(v_dtBizDate As Date, v_dHistoryDate As Date, v_sCurrency As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarCashService.GetCshProposeDealMatureToday
        Dim DT As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByCshProposeDealMatureToday(v_dtBizDate, v_dHistoryDate, v_sCurrency)
        Return DT
    End Function

    ''' <summary>
    ''' v_iPlaceFlag is typed String here and is forwarded unchanged. All seven arguments keep the
    ''' caller's order in the adapter call.
    ''' </summary>
    Public Function GetRCBankDetails(v_dtBizDate As Date, v_dtLastBizDate As Date, v_sFundCode As String _
                                     , v_sTrustee As String, v_iPlaceFlag As String, v_iCycle As Integer, v_sCurrency As String) As DsProCshFo.sp_GenRCBankDetailDataTable Implements IRadarCashService.GetRCBankDetails
        Dim DT As New DsProCshFo.sp_GenRCBankDetailDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenRCBankDetailTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_iPlaceFlag, v_iCycle, v_sCurrency)
        Return DT
    End Function

    Public Function GetCashPoolFund() As DsProCshFo.CashPoolFundDataTable Implements IRadarCashService.GetCashPoolFund
        Dim DT As New DsProCshFo.CashPoolFundDataTable
        Dim TA As New DsProCshFoTableAdapters.CashPoolFundTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData
        Return DT
    End Function

    ''' <summary>
    ''' The stock code goes fifth in the adapter call, between trustee and place flag, although it
    ''' is the last parameter of this method.
    ''' </summary>
    Public Function GetCashPoolFundComponent(v_dtBizDate As Date, v_dtLastBizDate As Date, v_sFundCode As String _
                                             , v_sTrustee As String, v_iPlaceFlag As String, v_iPrintPageFlag As Integer, v_iCycle As Integer, v_sCurrency As String, v_sStockCode As String) As DsProCshFo.sp_GenCashPoolFundComponentDataTable Implements IRadarCashService.GetCashPoolFundComponent
        Dim DT As New DsProCshFo.sp_GenCashPoolFundComponentDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenCashPoolFundComponentTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_dtBizDate, v_dtLastBizDate, v_sFundCode, v_sTrustee, v_sStockCode, v_iPlaceFlag, v_iPrintPageFlag, v_iCycle, v_sCurrency)
        Return DT
    End Function

    ''' <summary>
    ''' The adapter takes the trial-balance date, then currency, then fund, the reverse of this
    ''' method's first and last parameters.
    ''' </summary>
    Public Function GetGLBankBalance(v_sFundCode As String, v_dtTBDate As Date, v_sCurrency As String) As DsProCshFo.sp_GetGLBankBalanceDataTable Implements IRadarCashService.GetGLBankBalance
        Dim DT As New DsProCshFo.sp_GetGLBankBalanceDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GetGLBankBalanceTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        '19 Nov 2018 - Change function to GetData_WithoutUnionAllFund - Temporary solution.
        DT = TA.GetData_WithoutUnionAllFund(v_dtTBDate, v_sCurrency, v_sFundCode)
        Return DT
    End Function

    ''' <summary>
    ''' Returns the same GL bank balance table type as GetGLBankBalance, so both results share one
    ''' schema. Only the adapter query differs.
    ''' </summary>
    Public Function GetGLBankBalance_NonSelectedCurrency(v_sFundCode As String, v_dtTBDate As Date, v_sCurrency As String) As DsProCshFo.sp_GetGLBankBalanceDataTable Implements IRadarCashService.GetGLBankBalance_NonSelectedCurrency
        Dim DT As New DsProCshFo.sp_GetGLBankBalanceDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GetGLBankBalanceTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        '19 Nov 2018 - Change function to GetData_NonSelectedCurrency - Need this because we need bank balance of non-selected currency. Take non-matured cashflow only. BOD/EOD no need get.
        DT = TA.GetData_NonSelectedCurrency(v_dtTBDate, v_sCurrency, v_sFundCode)
        Return DT
    End Function

    ''' <summary>
    ''' Currency is not a caller parameter. It is read from the company's GlobalCurrency setting on
    ''' every call, so the projection follows whatever that setting holds at call time.
    ''' </summary>
    Public Function GetCashProjection(v_dtBizDate As Date, v_sFundCode As String, v_iCycle As Integer) As DsProCshFo.sp_GenCashProjectionDataTable Implements IRadarCashService.GetCashProjection
        Dim DT As New DsProCshFo.sp_GenCashProjectionDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenCashProjectionTableAdapter
        Dim v_sCurrency As String
        TA.Connection = RiskkCommon.GetConnection
        v_sCurrency = RiskkUtility.GetSetting(g_CompanyID, "GlobalCurrency")
        DT = TA.GetData(v_sCurrency, v_dtBizDate, v_iCycle, v_sFundCode, g_CompanyID)
        Return DT
    End Function

    ''' <summary>
    ''' Prepends the shared company ID to the caller's fund, date range and foreign flag. The two
    ''' summary variants that follow build the same five-argument list in the same order.
    ''' </summary>
    Public Function GetCashProjectionSummary(v_sFundCode As String, v_dtStartDate As Date, v_dtEndDate As Date, v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummaryDataTable Implements IRadarCashService.GetCashProjectionSummary
        Dim DT As New DsProCshFo.sp_GenCashProjectionSummaryDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenCashProjectionSummaryTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(g_CompanyID, v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag)
        Return DT
    End Function

    Public Function GetCashProjectionSummaryTotalSumSameDate(v_sFundCode As String, v_dtStartDate As Date _
                                                             , v_dtEndDate As Date, v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable Implements IRadarCashService.GetCashProjectionSummaryTotalSumSameDate
        Dim DT As New DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenCashProjectionSummaryTotalSumSameDateTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(g_CompanyID, v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag)
        Return DT
    End Function

    Public Function GetCashProjectionSummarywithGLBankBalance(v_sFundCode As String, v_dtStartDate As Date, v_dtEndDate As Date, v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable Implements IRadarCashService.GetCashProjectionSummarywithGLBankBalance
        Dim DT As New DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenCashProjectionSummarywithGLBankBalanceTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(g_CompanyID, v_sFundCode, v_dtStartDate, v_dtEndDate, v_iForeignFlag)
        Return DT
    End Function

    ''' <summary>
    ''' Unlike the other summary reads, this one takes a cycle and a currency instead of a foreign
    ''' flag. It sends no company ID, and it places the currency first in the adapter call.
    ''' </summary>
    Public Function GetCashProjectionSummaryByTodaySettFlag(v_sFundCode As String, v_dtStartDate As Date, v_dtEndDate As Date _
                                                            , v_iCycle As Integer, v_sCurrency As String) As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable _
                                                                Implements IRadarCashService.GetCashProjectionSummaryByTodaySettFlag
        Dim DT As New DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_GenCashProjectionSummaryTodaySettFlagTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByTodaySettFlag(v_sCurrency, v_sFundCode, v_dtStartDate, v_dtEndDate, v_iCycle)
        Return DT
    End Function


#End Region


#Region "------------RadarCash-----------"
    ''' <summary>
    ''' Delegates to a shared method of ClassRadarCash. The Boolean is whatever that method reports.
    ''' </summary>
    Public Function UploadCashPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean Implements IRadarCashService.UploadCashPlacement

        Return ClassRadarCash.UploadCashPlacement(DT)

    End Function

    ''' <summary>
    ''' Inserts each propose-transaction row individually through the adapter. No transaction groups
    ''' the inserts, so rows inserted before a failing row stay written.
    ''' </summary>
    Public Function UploadProposeTrn(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable) As Boolean Implements IRadarCashService.UploadProposeTrn
        Dim TA As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        ' v_intRowCount is overwritten on every iteration, so the result reflects only the last
        ' row's Insert. An empty table skips the loop and returns False.
        Dim v_intRowCount As Integer = 0

        For Each v_row As DsProCshFo.FoCshProposeTrnRow In DT.Rows
            ' Passes every column of the row explicitly, in the adapter's Insert column order. A
            ' column added to the table has to be added here in the matching position.
            v_intRowCount = TA.Insert(v_row.qCshTrnID, v_row.qStockCode, v_row.qTrnCode, v_row.qFundCode, v_row.Rate,
                                       v_row.MaturityPrinciple, v_row.FaceValue, v_row.Cost, v_row.SettCurrency,
                                       v_row.LiquidityProceed, v_row.Proceed, v_row.TradeDate, v_row.ValueDate,
                                       v_row.PayDate, v_row.MaturityDate, v_row.qCshType, v_row.qCPCode,
                                       v_row.SourceBankAccNo, v_row.ExchgRateSF, v_row.CustodianCode,
                                       v_row.CustodianFee, v_row.Uploaded, v_row.ErrDesc, v_row.RolloverFlag,
                                       v_row.Tenor, v_row.FIDealer, v_row.InterestRM, v_row.qMasterID, v_row.Remarks,
                                       v_row.DealerKeyInDate, v_row.DealerKeyInBy, v_row.FoCshProposeAccruedValuation,
                                       v_row.KeyInDate, v_row.KeyInBy)
        Next

        If (v_intRowCount > 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Writes transaction income and proceed for one event through the maturity-download adapter,
    ''' stamping G_dtSysNow. Returns True only when at least one row was affected, so an unknown
    ''' event ID yields False rather than an exception.
    ''' </summary>
    Public Function UpdatePostionTrnTranIncomeByEventID(v_EventID As String, v_TranIncome As Decimal, v_Proceed As Decimal, v_KeyInBy As String) As Boolean Implements IRadarCashService.UpdatePostionTrnTranIncomeByEventID
        Dim DT As New DsProCshBoTableAdapters.pBoCshDownloadMaturityTableAdapter
        DT.Connection = RiskkCommon.GetConnection
        If DT.UpdatePostionTrnInterest(v_EventID, v_TranIncome, v_Proceed, v_KeyInBy, G_dtSysNow) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same pattern for the rollover flag: the event ID, flag, user and G_dtSysNow go to the update
    ''' query. Zero affected rows gives False.
    ''' </summary>
    Public Function UpdatePostionTrnCashRollOverFlagByEventID(v_EventID As String, v_RollFlag As Integer, v_KeyInBy As String) As Boolean Implements IRadarCashService.UpdatePostionTrnCashRollOverFlagByEventID
        Dim DT As New DsProCshBoTableAdapters.pBoCshDownloadMaturityTableAdapter
        DT.Connection = RiskkCommon.GetConnection
        If DT.UpdatePostionTrnCashRollOverFlag(v_EventID, v_RollFlag, v_KeyInBy, G_dtSysNow) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Scopes the listing to the current company by passing g_CompanyID ahead of the fund code and
    ''' trade date.
    ''' </summary>
    Public Function GetCashTrnListingByFundAndDate(v_sFundCode As String, v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarCashService.GetCashTrnListingByFundAndDate
        Dim DT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetCashTrnListingByFundAndDate(g_CompanyID, v_sFundCode, v_dtTradeDate)
        Return DT
    End Function


    ''' <summary>
    ''' Unlike most reads here, the company ID comes from the caller rather than from g_CompanyID.
    ''' </summary>
    Public Function GetDataByFundAndValuedDate(v_sFundCode As String, v_CompanyID As String, v_dtValueDate As Date) As DsProCshFo.FoCshProposeTrnDataTable Implements IRadarCashService.GetDataByFundAndValuedDate
        Dim DT As New DsProCshFo.FoCshProposeTrnDataTable
        Dim TA As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByFundAndValueDate(v_sFundCode, v_CompanyID, v_dtValueDate)
        Return DT
    End Function

    Public Function GetFoCshProposeTrnByCshTrnID(ByVal v_ID As String) As DsProCshFo.FoCshProposeTrnDataTable Implements IRadarCashService.GetFoCshProposeTrnByCshTrnID
        Dim TA As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetDataByCshTrnID(v_ID)
    End Function


    ''' <summary>
    ''' Saves the edited propose deals, then updates the master history ratio and the transaction
    ''' method for each row tied to a master ID. An empty table does nothing at all.
    ''' </summary>
    Public Sub UpdateFoCshProposeTrn(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable) Implements IRadarCashService.UpdateFoCshProposeTrn
        If DT.Rows.Count > 0 Then
            Dim TA As New DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
            TA.Connection = RiskkCommon.GetConnection
            ' TS.Complete is reached only if Update and every helper call finish without an
            ' exception. Otherwise, disposing the scope at End Using rolls back the ambient
            ' transaction.
            Using TS As New TransactionScope
                TA.Update(DT)
                For rowIndex As Integer = 0 To DT.Rows.Count - 1
                    ' Rows whose qMasterID is the literal "N/A" are skipped. Every other row
                    ' drives both helper updates with the value 9.
                    If DT(rowIndex).qMasterID <> "N/A" Then
                        ' Both helpers open their own adapter via RiskkCommon.GetConnection while
                        ' the scope above is still active.
                        UpdateMstHstRatioForProposeDeal(DT(rowIndex).qMasterID, 9)
                        UpdateTrnqTrnMethodForProposeDeal(DT(rowIndex).qMasterID, 9)
                    End If

                Next
                TS.Complete()
            End Using
        End If

    End Sub


    ''' <summary>
    ''' The table is passed ByRef, so ClassRadarCash may alter or replace the caller's table. The
    ''' Boolean result mirrors that method's return value.
    ''' </summary>
    Public Function DeleteFoCshProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean Implements IRadarCashService.DeleteFoCshProposeDeal
        Dim v_app As New ClassRadarCash
        Dim v_bDelete As Boolean = False
        If v_app.DeleteFoCshProposeDeal(r_DTProposeTrn) Then
            v_bDelete = True
        End If
        Return v_bDelete
    End Function

    ''' <summary>
    ''' v_Edit defaults to False when omitted. The untyped DataTable comes straight from the shared
    ''' ClassRadarCash method.
    ''' </summary>
    Public Function GetCashLimitEngine(ByVal v_DT As DsProCshFo.BreachDTDataTable, Optional v_Edit As Boolean = False) As DataTable Implements IRadarCashService.GetCashLimitEngine

        Return ClassRadarCash.GetCashLimitEngine(v_DT, v_Edit)

    End Function


#End Region


    ''' <summary>
    ''' Passes the flag straight to the placement delete procedure, so which rows go is decided
    ''' entirely by that procedure.
    ''' </summary>
    Public Sub ClearPlacements(ByVal flag As Integer) Implements IRadarCashService.ClearPlacements
        Dim DT As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        DT.Connection = RiskkCommon.GetConnection
        DT.sp_DeleteFoCshPositionTrnPlacement(flag)
    End Sub

    ''' <summary>
    ''' Runs the adapter's delete-all query, which takes no argument, so nothing from the caller
    ''' narrows what is removed.
    ''' </summary>
    Public Sub DeleteAllFoCshPositionTrn() Implements IRadarCashService.DeleteAllFoCshPositionTrn
        Dim DT As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        DT.Connection = RiskkCommon.GetConnection
        DT.DeleteAllFoCshPositionTrn()
    End Sub

    ''' <summary>
    ''' The print-page and UT flags are Strings here. They reach the report query after the trustee,
    ''' counterparty code and the company ID inserted third.
    ''' </summary>
    Public Function getDataForRptCshPlacementSlip(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String) As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable Implements IRadarCashService.getDataForRptCshPlacementSlip
        Dim DT As New DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
        Dim TA As New DsProCshFoTableAdapters.rptCshPlacementSlipToTrusteeTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_sTrustee, v_sCPCode, g_CompanyID, v_sPrintPage, v_sUTFlag)
        Return DT
    End Function


#Region "Report - Cash"

    ''' <summary>
    ''' Inserts the shared company ID between the maturity date and the fund code in the report
    ''' query.
    ''' </summary>
    Public Function getDataForRptCshHolding(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_sUTFlag As String) As DsProCshFo.sp_RptCshHoldingDataTable Implements IRadarCashService.getDataForRptCshHolding
        Dim DT As New DsProCshFo.sp_RptCshHoldingDataTable
        Dim TA As New DsProCshFoTableAdapters.sp_RptCshHoldingTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_dtHistoryDate, v_dtMaturityDate, g_CompanyID, v_sFundCode, v_sUTFlag)
        Return DT
    End Function
#End Region

    ''' <summary>
    ''' Returns the global limit rows for the given business date and the current company ID.
    ''' </summary>
    Public Function GetGlobalLimit(v_dtBizDate As Date) As DsProCshBo.sp_GenGlobalLimitDataTable Implements IRadarCashService.GetGlobalLimit
        Dim DT As New DsProCshBo.sp_GenGlobalLimitDataTable
        Dim TA As New DsProCshBoTableAdapters.sp_GenGlobalLimitTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_dtBizDate, g_CompanyID)
        Return DT
    End Function

    Public Function GetRepoMaturityByPaymentEntity(v_dtBizDate As Date, v_PaymentEntity As String) As DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable Implements IRadarCashService.GetRepoMaturityByPaymentEntity
        Dim TA As New DsProCshBoTableAdapters.pCshGetRepoMaturityByPaymentEntityTableAdapter
        Dim DT As New DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetData(v_dtBizDate, v_PaymentEntity)
        Return DT
    End Function

    ''' <summary>
    ''' Inserts each trial-balance row together with a value computed by
    ''' WeknowUdont.ClsAlgorithm.CompileBCC. Its inputs are the fund, currency, short GL, the
    ''' formatted TB date, the sum DebitAmt + CreditAmt (debit 250 and credit 0 pass 250) and eight
    ''' further arguments of 1. G_dtSysNow and the caller's identity name are also stored.
    ''' </summary>
    Public Function AddTBFundBankDetails(ByVal DT As DsProGenBo.BoDORDAVIODailyTrialBalanceMstDataTable) As Boolean Implements IRadarCashService.AddTBFundBankDetails
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTableAdapter
        TA.Connection = RiskkCommon.GetConnection

        ' As in UploadProposeTrn, only the last Insert's count decides the result, and an empty
        ' table returns False.
        Dim v_intRowCount As Integer = 0

        For Each v_row As DsProGenBo.BoDORDAVIODailyTrialBalanceMstRow In DT.Rows
            ' The user name comes from ServiceSecurityContext.Current, so this operation depends
            ' on the call carrying a security context.
            v_intRowCount = TA.Insert(v_row.TBDate, v_row.GLCode, v_row.qFundCode, v_row.qCurrencyCode, v_row.ShortGL, v_row.qAssetAccType, v_row.DebitAmt, v_row.CreditAmt, WeknowUdont.ClsAlgorithm.CompileBCC(v_row.qFundCode, v_row.qCurrencyCode, v_row.ShortGL, v_row.TBDate.ToString("yyyyMMMDD"), v_row.DebitAmt + v_row.CreditAmt, 1, 1, 1, 1, 1, 1, 1, 1), G_dtSysNow, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Next

        If (v_intRowCount > 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs the same fund-and-currency query as Get_FoCshBankDetailByFund_Currency but only reports
    ''' whether any row came back.
    ''' </summary>
    Public Function CheckCashFlowExists(v_sFundCode As String, v_sCurrencyCode As String) As Boolean Implements IRadarCashService.CheckCashFlowExists
        Dim DT As New DsProCshFo._FoCshBankDetailDataTable
        Dim TA As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
        TA.Connection = RiskkCommon.GetConnection

        DT = TA.GetDataByFundCode_CurrencyCode(v_sFundCode, v_sCurrencyCode)

        If (DT.Rows.Count > 0) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns every bank detail row, with no fund or currency filter.
    ''' </summary>
    Public Function GetAll_FoCshBankDetail() As DsProCshFo._FoCshBankDetailDataTable Implements IRadarCashService.GetAll_FoCshBankDetail
        Dim DT As New DsProCshFo._FoCshBankDetailDataTable
        Dim TA As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter

        TA.Connection = RiskkCommon.GetConnection

        DT = TA.GetData()

        Return DT

    End Function


    Public Function Get_FoCshBankDetailByFund_Currency(v_sFundCode As String, v_sCurrencyCode As String) As DsProCshFo._FoCshBankDetailDataTable Implements IRadarCashService.Get_FoCshBankDetailByFund_Currency
        Dim DT As New DsProCshFo._FoCshBankDetailDataTable
        Dim TA As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter

        TA.Connection = RiskkCommon.GetConnection

        DT = TA.GetDataByFundCode_CurrencyCode(v_sFundCode, v_sCurrencyCode)

        Return DT
    End Function

    ''' <summary>
    ''' Same shape as the fund-and-currency read, but uses the non-selected-currency query,
    ''' mirroring GetGLBankBalance_NonSelectedCurrency.
    ''' </summary>
    Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(v_sFundCode As String, v_sCurrencyCode As String) As DsProCshFo._FoCshBankDetailDataTable Implements IRadarCashService.Get_FoCshBankDetailByFund_NonSelectedCurrency
        Dim DT As New DsProCshFo._FoCshBankDetailDataTable
        Dim TA As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter

        TA.Connection = RiskkCommon.GetConnection

        DT = TA.GetDataByFundCode_NonSelectedCurrencyCode(v_sFundCode, v_sCurrencyCode)

        Return DT
    End Function
    ''' <summary>
    ''' TA.Update writes each row back according to its RowState: added rows are inserted, modified
    ''' rows updated and deleted rows removed. There is no empty-table guard here, unlike
    ''' UpdateFoCshPositionTrn.
    ''' </summary>
    Public Sub Update_FoCshBankDetail(v_DT As DsProCshFo._FoCshBankDetailDataTable) Implements IRadarCashService.Update_FoCshBankDetail
        Dim TA As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter

        TA.Connection = RiskkCommon.GetConnection

        TA.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Forwards the ID, settlement date, fund and type to the cash-flow query in the caller's
    ''' order.
    ''' </summary>
    Public Function GetCshFlowByIDDateFundNType(v_sID As String, v_dtSetDate As Date, v_sFund As String, v_sType As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable Implements IRadarCashService.GetCshFlowByIDDateFundNType
        Dim DT As New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
        Dim TA As New DsProCshBoTableAdapters.aaDORDAVIOCashFlowTrnTableAdapter

        TA.Connection = RiskkCommon.GetConnection

        DT = TA.GetDataByIDNSetDateNFundNType(v_sID, v_dtSetDate, v_sFund, v_sType)

        Return DT
    End Function

    ''' <summary>
    ''' Returns the position transactions linked to one breach ID via the adapter's breach query.
    ''' </summary>
    Public Function GetFoCshTranByBreachID(v_sBreachID As String) As DsProCshFo.FoCshPositionTrnDataTable Implements IRadarCashService.GetFoCshTranByBreachID
        Dim DT As New DsProCshFo.FoCshPositionTrnDataTable
        Dim TA As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter

        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByOrderBreachID(v_sBreachID)

        Return DT
    End Function

    ''' <summary>
    ''' Skips the adapter entirely for an empty table. Otherwise Update applies each row by its
    ''' RowState, with no TransactionScope around it.
    ''' </summary>
    Public Sub UpdateFoCshPositionTrn(v_DT As DsProCshFo.FoCshPositionTrnDataTable) Implements IRadarCashService.UpdateFoCshPositionTrn
        If v_DT.Rows.Count > 0 Then
            Dim TA As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
            TA.Connection = RiskkCommon.GetConnection
            TA.Update(v_DT)

        End If
    End Sub

    ''' <summary>
    ''' Forwards the CA class and trade date to the approval query, with no company ID added.
    ''' </summary>
    Public Function GetFoCshPositionTrnTranApproval(v_sCAClass As String, v_dtTradeDate As Date) As DsProCshFo.FoCshPositionTrnDataTable Implements IRadarCashService.GetFoCshPositionTrnTranApproval
        Dim DT As New DsProCshFo.FoCshPositionTrnDataTable
        Dim TA As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataForTranApproval(v_sCAClass, v_dtTradeDate)

        Return DT
    End Function

    ''' <summary>
    ''' Has no Implements clause, so it is not a service operation. UpdateFoCshProposeTrn calls it
    ''' with 9 for each row whose master ID is not "N/A".
    ''' </summary>
    Public Sub UpdateMstHstRatioForProposeDeal(v_sMasterID As String, v_iRatio As Integer)
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        TA.UpdateRatioFlagForProposeDeal(v_sMasterID, v_iRatio)
    End Sub

    ''' <summary>
    ''' v_iRatio is written as the transaction method, after the master ID in this signature but
    ''' first in the adapter call. Convert.ToInt16 raises an OverflowException for values outside
    ''' -32768 to 32767.
    ''' </summary>
    Public Sub UpdateTrnqTrnMethodForProposeDeal(v_sMasterID As String, v_iRatio As Integer)
        Dim TA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        TA.UpdateqTranMethodForProposeDeal(Convert.ToInt16(v_iRatio), v_sMasterID)
    End Sub

    ''' <summary>
    ''' Calls the edit-placement procedure once per row with that row's columns. The procedure's own
    ''' result is not inspected.
    ''' </summary>
    Public Function EditPlacementOmnibus(DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean Implements IRadarCashService.EditPlacementOmnibus
        Dim TA As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection

        Dim v_RowCount As Integer = 0
        For Each v_Row As DsProCshFo.FoCshPositionTrnRow In DT.Rows
            TA.pFoCshPositionTrnEditPlacement(v_Row.qCshTrnID, v_Row.TradeDate, v_Row.MaturityDate, v_Row.FaceValue, v_Row.qCPCode,
                                              v_Row.qCshType, v_Row.qTrnCode, v_Row.qStockCode, v_Row.FIDealer, v_Row.Rate, v_Row.Tenor, v_Row.SourceBankAccNo,
                                              v_Row.FoCshAccruedValuation, v_Row.KeyInBy, v_Row.KeyInDate, v_Row.Remarks, v_Row.RolloverFlag)
            ' Counts rows attempted, not rows changed, so the method returns True whenever DT has
            ' at least one row and False only for an empty table.
            v_RowCount = v_RowCount + 1
        Next

        If (v_RowCount > 0) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Delegates to a new ClassCash instance. The totals, fund price, pricing currency and untyped
    ''' table pass through unchanged.
    ''' </summary>
    Public Function UploadCashPoolFund(v_totalCashAvailable As Double, v_totalUnit As Double, v_poolFundCode As String, v_FundPrice As Double, v_PricingCurrency As String, v_DT As DataTable) As Boolean Implements IRadarCashService.UploadCashPoolFund
        Dim TA As New ClassCash
        Return TA.UploadCashPoolFund(v_totalCashAvailable, v_totalUnit, v_poolFundCode, v_FundPrice, v_PricingCurrency, v_DT)

    End Function

    ''' <summary>
    ''' Returns every buffer setting row, unfiltered.
    ''' </summary>
    Public Function GetFoCshBufferSetting() As DsProCshFo.FoCshBufferSettingSdfDataTable Implements IRadarCashService.GetFoCshBufferSetting
        Dim TA As New DsProCshFoTableAdapters.FoCshBufferSettingSdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetData
    End Function

    ''' <summary>
    ''' Loads the settings for the fund, marks only the first returned row as deleted and lets
    ''' Update issue the delete. A fund with no row is a no-op, and any further rows for the same
    ''' fund remain.
    ''' </summary>
    Public Sub DeleteBufferSetting(ByVal v_sqFundCode As String) Implements IRadarCashService.DeleteBufferSetting
        Dim TA As New DsProCshFoTableAdapters.FoCshBufferSettingSdfTableAdapter
        Dim DT As New DsProCshFo.FoCshBufferSettingSdfDataTable
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByFundCode(v_sqFundCode)
        If (DT.Rows.Count > 0) Then
            DT(0).Delete()
            TA.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' Acts as an upsert: an existing row for the fund is overwritten, otherwise a new row is
    ''' added. For example, a fund with no row called with 5 and 1000 ends up with one new row
    ''' holding BufferPercentage 5 and BufferAbsolute 1000.
    ''' </summary>
    Public Sub UpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double) Implements IRadarCashService.UpdateBufferSetting

        Dim TA As New DsProCshFoTableAdapters.FoCshBufferSettingSdfTableAdapter
        Dim DT As New DsProCshFo.FoCshBufferSettingSdfDataTable
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByFundCode(v_sqFundCode)
        ' Only row zero is changed, matching DeleteBufferSetting's use of the first row. Both
        ' branches stamp G_dtSysNow and the caller's identity before saving.
        If (DT.Rows.Count > 0) Then
            DT(0).BufferPercentage = v_sBufferPert
            DT(0).BufferAbsolute = v_sBufferAbso
            DT(0).KeyInDate = G_dtSysNow
            DT(0).KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            TA.Update(DT)
        Else
            ' NewFoCshBufferSettingSdfRow creates a detached row. It must be added to DT before
            ' Update, or nothing is inserted.
            Dim v_newRow As DsProCshFo.FoCshBufferSettingSdfRow = DT.NewFoCshBufferSettingSdfRow
            v_newRow.qFundCode = v_sqFundCode
            v_newRow.BufferPercentage = v_sBufferPert
            v_newRow.BufferAbsolute = v_sBufferAbso
            v_newRow.KeyInDate = G_dtSysNow
            v_newRow.KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            DT.AddFoCshBufferSettingSdfRow(v_newRow)
            TA.Update(DT)
        End If
    End Sub


    ''' <summary>
    ''' Runs the same fund-code query that the buffer upsert and delete use to find their row.
    ''' </summary>
    Public Function GetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String) As DsProCshFo.FoCshBufferSettingSdfDataTable Implements IRadarCashService.GetFoCshBufferSettingByFundCode
        Dim TA As New DsProCshFoTableAdapters.FoCshBufferSettingSdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Return TA.GetDataByFundCode(v_sqFundCode)
    End Function

    ''' <summary>
    ''' Hands the untyped table to a new ClassRadarCash instance and returns its Boolean unchanged.
    ''' </summary>
    Public Function UploadNorrotorCashFlow(ByVal v_sDT As DataTable) As Boolean Implements IRadarCashService.UploadNorrotorCashFlow
        Dim v_Obj As New ClassRadarCash
        Return v_Obj.UploadNorrotorCashFlow(v_sDT)
    End Function

    ''' <summary>
    ''' v_sMode defaults to "PDF" when omitted. The subject, recipients and five body lines pass
    ''' through in order, and the returned string is whatever ClassRadarCash.EmailPlacementSlip
    ''' produces.
    ''' </summary>
    Public Function EmailPlacementSlip(v_sFundGrpCode As String, v_sSubject As String, v_sSendTo As String, v_sCC As String, v_sLine1 As String, v_sLine2 As String, v_sLine3 As String, v_sLine4 As String, v_sLine5 As String, Optional v_sMode As String = "PDF") As String Implements IRadarCashService.EmailPlacementSlip
        Dim TA As New ClassRadarCash
        Return TA.EmailPlacementSlip(v_sFundGrpCode, v_sSubject, v_sSendTo, v_sCC, v_sLine1, v_sLine2, v_sLine3, v_sLine4, v_sLine5, v_sMode)
    End Function

End Class
End Namespace
