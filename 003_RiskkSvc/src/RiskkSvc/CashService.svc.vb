' Exposes cash-position operations as a WCF service, with each method read by a client through
' ICashService. Lookups follow one pattern: create a typed table adapter, point its Connection at
' RiskkCommon.GetConnection, run one named query, and return the typed table the adapter produces.
' Writes that carry business rules go to helper classes (ClassCash, ClassCapital, ClassRadarCash,
' ClassReverse, ClassFX), and their Boolean or ByRef results are passed back unchanged. The class
' keeps no state between calls, and every method builds its own adapter or helper. Some queries
' take their company from the global g_CompanyID while others take a company ID from the caller.
' That split decides which scope a client can choose.
Imports System.ServiceModel
Imports ValmeLor.RiskkCommon
Namespace RiskkSvc
''' <summary>
''' Has no fields, so no instance mode WCF might use can leak data from one request into another
''' through this class.
''' </summary>
Public Class CashService
    Implements ICashService

    ''' <summary>
    ''' Returns the rows from the adapter's GetCashHoldingByStockCode query for one stock code. All
    ''' filtering happens in that query, not here.
    ''' </summary>
    Public Function GetCashHoldingByStockCode(v_sStockCode As String) As DsProGenBo.v_BoDORDAVIOPositionMstHstDataTable Implements ICashService.GetCashHoldingByStockCode
        ' This empty table is replaced when the adapter's result is assigned below. The caller
        ' always receives the adapter's instance, never this one.
        Dim oDT As New DsProGenBo.v_BoDORDAVIOPositionMstHstDataTable
        Dim ta As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionMstHstTableAdapter
        ' Connection must be set before the query runs. Every adapter in this class is wired the
        ' same way, so all reads and writes share the source that RiskkCommon.GetConnection
        ' supplies.
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetCashHoldingByStockCode(v_sStockCode)
        Return oDT
    End Function

    ''' <summary>
    ''' Finds cash holdings for one cycle, maturity date, fund and stock. It widens the inputs with
    ''' a derived date, the global company and two fixed arguments before querying.
    ''' </summary>
    Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(v_iCycle As Integer, v_MaturityDate As Date, v_sFund As String, v_sStock As String) As DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable Implements ICashService.GetMissOutMaturedCshHoldingToGenerateMaturity
        Dim ta As New DsProGenBoTableAdapters.spGetMissOutMaturedCshHoldingToGenerateMaturityTableAdapter
        Dim oDt As New DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        ta.Connection = RiskkCommon.GetConnection
        ' GetWeekDay is given the maturity date and an offset of -1. The resulting date is passed
        ' to the query just ahead of v_MaturityDate, so the query receives two dates instead of
        ' one.
        Dim dtMaturity As Date = RiskkUtility.GetWeekDay(v_MaturityDate, -1)

        ' Company comes from g_CompanyID rather than a parameter. The third argument is Nothing,
        ' and the literal "RM|FM" is handed over as-is. Changing any of these fixed values changes
        ' which rows come back.
        oDt = ta.GetMissOutMaturedCshHoldingToGenerateMaturity(g_CompanyID, v_iCycle, Nothing, dtMaturity, v_MaturityDate, v_sFund, v_sStock, "RM|FM")

        Return oDt
    End Function

    ''' <summary>
    ''' Pass-through to ClassCash.executeUpliftProcess with every argument in the same order.
    ''' r_sErrMesg is ByRef, so any message ClassCash writes is returned to the caller together with
    ''' the Boolean.
    ''' </summary>
    Public Function executeUpliftProcess(v_sTrnCode As String, v_sUpliftCshID As String, v_sStockCode As String, v_dbRate As Double, v_dbUnitFaceValue As Double, v_bManAccDate As Boolean, v_dtAccDate As Date, v_dtTradeDate As Date, v_dtMaturityDate As Date, v_sCPCode As String, v_iCycle As Integer, v_sFundcode As String, VarsCustodian As String, v_sSourceBankAccNo As String, v_sSettCcy As String, v_dbCostFC As Double, v_dbCostSC As Double, v_dbGrossProceed As Double, v_dbExchRateSF As Double, v_dbNetProceed As Double, v_dbMstCostFC As Double, v_sRemarks As String, v_dbIntReceive As Double, v_sTransfer As Boolean, v_sFundCodeTransfer As String, v_sCPCodeTransfer As String, v_sSourceBankAccNoTransfer As String, v_dtAccDateTransfer As Date, v_sTrnIDCapital As String, v_sKeyInBy As String, v_dtDealerKeyInDate As Date, ByRef r_sErrMesg As String) As Boolean Implements ICashService.executeUpliftProcess
        Dim oClassCash As New ClassCash
        ' Presetting False means the result is True only when the helper returns True. No Try
        ' block exists, so exceptions from ClassCash propagate to the service caller.
        executeUpliftProcess = False

        If oClassCash.executeUpliftProcess(v_sTrnCode, v_sUpliftCshID, v_sStockCode, v_dbRate, v_dbUnitFaceValue, v_bManAccDate, v_dtAccDate, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_iCycle, v_sFundcode, VarsCustodian, v_sSourceBankAccNo, v_sSettCcy, v_dbCostFC, v_dbCostSC, v_dbGrossProceed, v_dbExchRateSF, v_dbNetProceed, v_dbMstCostFC, v_sRemarks, v_dbIntReceive, v_sTransfer, v_sFundCodeTransfer, v_sCPCodeTransfer, v_sSourceBankAccNoTransfer, v_dtAccDateTransfer, v_sTrnIDCapital, v_sKeyInBy, v_dtDealerKeyInDate, r_sErrMesg) Then
            executeUpliftProcess = True
        End If
    End Function


    ''' <summary>
    ''' The proposal table is ByRef, so any rows or values SaveProposeDeal changes, or a table it
    ''' substitutes, come back to the client along with the Boolean.
    ''' </summary>
    Public Function ExecuteProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean Implements ICashService.ExecuteProposeDeal
        Dim oClassRadarCash As New ClassRadarCash
        ExecuteProposeDeal = False
        If oClassRadarCash.SaveProposeDeal(r_DTProposeTrn) Then
            ExecuteProposeDeal = True
        End If
    End Function

    ''' <summary>
    ''' Adjusts one cash master record, named by v_sqMasterID, with a new rate, accounting date and
    ''' maturity date. Validation and the ByRef error message come from ClassCash.
    ''' </summary>
    Public Function executeQuickCashAdjustment(v_sqMasterID As String, v_dbRate As Double, v_dtAccDate As Date, v_dtMaturityDate As Date, ByRef r_sErrMesg As String) As Boolean Implements ICashService.executeQuickCashAdjustment
        Dim oClassCash As New ClassCash
        executeQuickCashAdjustment = False
        If oClassCash.executeQuickCashAdjustment(v_sqMasterID, v_dbRate, v_dtAccDate, v_dtMaturityDate, r_sErrMesg) Then
            executeQuickCashAdjustment = True
        End If
    End Function

    ''' <summary>
    ''' The company is supplied by the caller here, not taken from g_CompanyID. Two callers with
    ''' different company IDs can therefore query different scopes through the same service.
    ''' </summary>
    Public Function GetCashFlowTrnByBizDateNStockCurr(v_sStockCurr As String, v_dtBizDate As Date, iCycle As Integer, sFundCode As String, v_sCurrentCompanyID As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable Implements ICashService.GetCashFlowTrnByBizDateNStockCurr
        Dim oDt As New DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
        Dim ta As New DsProCshBoTableAdapters.aaDORDAVIOCashFlowTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDt = ta.GetCashFlowTrnByBizDateNStockCurr(v_sStockCurr, v_dtBizDate, iCycle, sFundCode, v_sCurrentCompanyID)
        Return oDt
    End Function
    ''' <summary>
    ''' Checks that the cash ID exists before updating its settlement leg. An unknown ID returns
    ''' False without issuing an update.
    ''' </summary>
    Public Function UpdateCashFlowTrn(v_sCshID As String, v_iSettlementLeg As Integer) As Boolean Implements ICashService.UpdateCashFlowTrn
        UpdateCashFlowTrn = False
        Dim ta As New DsProCshBoTableAdapters.aaDORDAVIOCashFlowTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection

        ' Loads the matching rows only to count them. For example, one match gives i = 1 and leads
        ' to a single update keyed by v_sCshID.
        Dim i As Integer = ta.GetDataByqCshID(v_sCshID).Rows.Count
        ' True reflects the existence check, not the number of rows the update statement changed.
        ' A row removed between the two calls would still report True.
        If i > 0 Then
            'Update
            ta.UpdateCshFlowTrnSettlementLegByqCshID(v_iSettlementLeg, v_sCshID)
            UpdateCashFlowTrn = True
        Else
            UpdateCashFlowTrn = False
        End If
    End Function
    ''' <summary>
    ''' Returns the bank details for one fund and currency pair through
    ''' GetDataByFundCode_CurrencyCode.
    ''' </summary>
    Public Function GetFoCshBankDetail(v_sFundCode As String, v_sCurrency As String) As DsProCshFo._FoCshBankDetailDataTable Implements ICashService.GetFoCshBankDetail
        Dim oDT As New DsProCshFo._FoCshBankDetailDataTable
        Dim ca As New DsProCshFoTableAdapters._FoCshBankDetailTableAdapter
        ca.Connection = RiskkCommon.GetConnection
        oDT = ca.GetDataByFundCode_CurrencyCode(v_sFundCode, v_sCurrency)

        Return oDT
    End Function
    ''' <summary>
    ''' The table is ByRef, so edits ClassCash makes while saving (for example generated keys) can
    ''' reach the client. The Boolean is returned directly, without the False preset used elsewhere.
    ''' </summary>
    Public Function SaveFundBankDetail(ByRef r_DTFundBankTrn As DsProCshFo._FoCshBankDetailDataTable, v_sFundCode As String, v_sCurrencyCode As String) As Boolean Implements ICashService.SaveFundBankDetail
        Dim oCash As New ClassCash

        Return oCash.SaveFundBankDetail(r_DTFundBankTrn, v_sFundCode, v_sCurrencyCode)
    End Function
    ''' <summary>
    ''' Passes the bank-detail typed table to ClassCapital.SaveCapTrn. False is preset, and only a
    ''' True from the helper changes the result.
    ''' </summary>
    Public Function SaveCapTrn(ByRef r_DTCAPTrn As DsProCshFo._FoCshBankDetailDataTable) As Boolean Implements ICashService.SaveCapTrn
        Dim oclasscap As New ClassCapital

        SaveCapTrn = False
        If oclasscap.SaveCapTrn(r_DTCAPTrn) Then
            SaveCapTrn = True
        End If

    End Function
    ''' <summary>
    ''' Looks up a reservation by ID within the company in g_CompanyID. An ID belonging to another
    ''' company yields an empty table.
    ''' </summary>
    Public Function GetCshReserveTrnByReserveID(v_sReserveID As String) As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable Implements ICashService.GetCshReserveTrnByReserveID
        Dim oDT As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable
        Dim taCashReserve As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        taCashReserve.Connection = RiskkCommon.GetConnection
        oDT = taCashReserve.GetDataByqReserveID(g_CompanyID, v_sReserveID)
        Return oDT
    End Function
    ''' <summary>
    ''' A TableAdapter Update inserts, updates or deletes rows according to each row's RowState, and
    ''' rows with no pending change are skipped. No count is returned, so the caller cannot tell how
    ''' many rows were written.
    ''' </summary>
    Public Sub UpdateCshReserveTrn(v_DT As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable) Implements ICashService.UpdateCshReserveTrn
        Dim taCashReserve As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        taCashReserve.Connection = RiskkCommon.GetConnection
        taCashReserve.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Sets the ratio flag on one master record through a single adapter command. Nothing is
    ''' returned, so a master ID that matches no row goes unreported.
    ''' </summary>
    Public Sub UpdateMasterRatioFlagForProposeDeal(v_sMasterID As String, v_iRatio As Integer) Implements ICashService.UpdateMasterRatioFlagForProposeDeal
        Dim taMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        taMst.Connection = RiskkCommon.GetConnection
        taMst.UpdateRatioFlagForProposeDeal(v_sMasterID, v_iRatio)
    End Sub
    ''' <summary>
    ''' Company, maturity date, fund and user go straight into the adapter's GetData. The function
    ''' name is assigned the returned table.
    ''' </summary>
    Public Function DownloadAllSettledMaturity(v_sCompanyID As String, v_dtMaturityDate As Date, v_sFund As String, v_sUser As String) As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable Implements ICashService.DownloadAllSettledMaturity
        Dim tap As New DsProCshBoTableAdapters.pBoCshDownloadAllSettledMaturityTransactionTableAdapter
        tap.Connection = RiskkCommon.GetConnection

        DownloadAllSettledMaturity = tap.GetData(v_sCompanyID, v_dtMaturityDate, v_sFund, v_sUser)
    End Function
    ''' <summary>
    ''' The company is taken from g_CompanyID and placed third in the query's argument list, between
    ''' maturity date and business date. That order differs from this method's parameter order, so
    ''' keep both in step when editing.
    ''' </summary>
    Public Function DownloadMaturity(v_Currency As String, v_MaturityDate As Date, v_dtBizDate As Date, v_dtHistoryDate As Date, v_CPCode As String, v_Fund As String, v_Trustee As String, v_sUser As String) As DsProCshBo.pBoCshDownloadMaturityDataTable Implements ICashService.DownloadMaturity
        Dim taCshMaturity As New DsProCshBoTableAdapters.pBoCshDownloadMaturityTableAdapter
        taCshMaturity.Connection = RiskkCommon.GetConnection
        Dim v_sCompanyID As String = g_CompanyID

        DownloadMaturity = taCshMaturity.GetData(v_Currency, v_MaturityDate, v_sCompanyID, v_dtBizDate, v_dtHistoryDate, v_CPCode, v_Fund, v_Trustee, v_sUser)
    End Function
    ''' <summary>
    ''' Returns propose-deal maturities for a caller-supplied company, maturity date and currency.
    ''' </summary>
    Public Function DownloadMaturityProposeDeal(v_CompanyID As String, v_MaturityDate As Date, v_CurrencyCode As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDealDataTable Implements ICashService.DownloadMaturityProposeDeal
        Dim taCshMaturityProposeDeal As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectByMaturityDateCashProposeDealTableAdapter
        taCshMaturityProposeDeal.Connection = RiskkCommon.GetConnection

        DownloadMaturityProposeDeal = taCshMaturityProposeDeal.GetDataByMaturityDateProposeDeal(v_CompanyID, v_MaturityDate, v_CurrencyCode)
    End Function

    ''' <summary>
    ''' Returns omnibus maturities for a caller-supplied company, maturity date, counterparty code
    ''' and fund.
    ''' </summary>
    Public Function DownloadOmnibusMaturity(v_CompanyID As String, v_MaturityDate As Date, v_CPCode As String, v_Fund As String) As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable Implements ICashService.DownloadOmnibusMaturity
        Dim ta As New DsProCshBoTableAdapters.pBoCshDownloadOmnibusMaturityTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        DownloadOmnibusMaturity = ta.GetData(v_CompanyID, v_MaturityDate, v_CPCode, v_Fund)
    End Function
    ''' <summary>
    ''' Takes no arguments, so the whole result of the adapter's query is returned with no company
    ''' or fund filter applied in this method.
    ''' </summary>
    Public Function GetAllFoCash() As DsProCshFo.FoCshPositionTrnDataTable Implements ICashService.GetAllFoCash
        Dim oDT As New DsProCshFo.FoCshPositionTrnDataTable
        Dim ta As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetAllDataExcludeCSortByFundCode

        Return oDT
    End Function
    ''' <summary>
    ''' v_OmnibusFlag is an Integer passed through unchanged. Its meaning, along with the currency
    ''' and user filters, is decided entirely by the adapter query.
    ''' </summary>
    Public Function DownloadPlacement(v_CompanyID As String, v_PlaceDate As Date, v_CPCode As String, v_Fund As String, v_OmnibusFlag As Integer, v_sCurrency As String, v_sUser As String) As DsProCshFo.FoCshPositionTrnDataTable Implements ICashService.DownloadPlacement
        Dim taFoCshPositionTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        taFoCshPositionTrn.Connection = RiskkCommon.GetConnection

        DownloadPlacement = taFoCshPositionTrn.GetDataByPlaceDate(v_CompanyID, v_PlaceDate, v_CPCode, v_Fund, v_OmnibusFlag, v_sCurrency, v_sUser)
    End Function
    ''' <summary>
    ''' The adapter call returns a count, and only a count above 0 gives True. For example, 0 means
    ''' the procedure reported that no row was removed for this ID.
    ''' </summary>
    Public Function DeleteFoCshPositionTrnByID(v_CashTrnID As String) As Boolean Implements ICashService.DeleteFoCshPositionTrnByID
        Dim taFoCshPositionTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        taFoCshPositionTrn.Connection = RiskkCommon.GetConnection
        DeleteFoCshPositionTrnByID = False
        Dim i As Integer = taFoCshPositionTrn.pFoCshPositionTrnDeleteByID(v_CashTrnID)
        If i > 0 Then
            DeleteFoCshPositionTrnByID = True
        End If
    End Function

    ''' <summary>
    ''' The query takes key-in user and time first and the transaction ID last, the reverse of this
    ''' method's order. True needs a reported count above 0, as with the delete above.
    ''' </summary>
    Public Function CancelTradeFoCshPositionTrnByID(v_CashTrnID As String, v_sKeyInBy As String, v_dtkeyintime As Date) As Boolean Implements ICashService.CancelTradeFoCshPositionTrnByID
        Dim taFoCshPositionTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        taFoCshPositionTrn.Connection = RiskkCommon.GetConnection
        CancelTradeFoCshPositionTrnByID = False
        Dim i As Integer = taFoCshPositionTrn.pFoCshPositionTrnCancelByID(v_sKeyInBy, v_dtkeyintime, v_CashTrnID)
        If i > 0 Then
            CancelTradeFoCshPositionTrnByID = True
        End If
    End Function

    ''' <summary>
    ''' Each row is sent with its own call to pFoCshPositionTrnEditPlacement. If one call throws,
    ''' rows already sent are not undone by this method.
    ''' </summary>
    Public Function EditPlacement(DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean Implements ICashService.EditPlacement
        Dim taFoCshPositionTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        taFoCshPositionTrn.Connection = RiskkCommon.GetConnection
        ' Counter counts the rows iterated, not the rows each call reports as changed. Three input
        ' rows give Counter = 3 and True even if a call matched nothing, while an empty table
        ' gives 0 and False without touching the database.
        Dim Counter As Integer = 0
        For Each row As DsProCshFo.FoCshPositionTrnRow In DT.Rows
            taFoCshPositionTrn.pFoCshPositionTrnEditPlacement(row.qCshTrnID, row.TradeDate, row.MaturityDate, row.FaceValue, row.qCPCode, row.qCshType, row.qTrnCode, row.qStockCode, row.FIDealer, row.Rate, row.Tenor, row.SourceBankAccNo, row.FoCshAccruedValuation, row.KeyInBy, row.KeyInDate, row.Remarks, row.RolloverFlag)
            Counter += 1
        Next
        If Counter > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' v_MaturityDate is a nullable Date, so Nothing can be passed through to the query. How the
    ''' query treats a missing date is decided there.
    ''' </summary>
    Public Function GetOmnibusGroupingList(v_CompanyID As String, v_MaturityDate As Date?, v_Custodian As String) As DsProCshBo.pBoCshOmnibusGroupSelectDataTable Implements ICashService.GetOmnibusGroupingList
        Dim ta As New DsProCshBoTableAdapters.pBoCshOmnibusGroupSelectTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        GetOmnibusGroupingList = ta.GetData(v_CompanyID, v_MaturityDate, v_Custodian)
    End Function

    ''' <summary>
    ''' Uses the same nullable-date and custodian arguments as the grouping list, but queries the
    ''' omnibus funds procedure.
    ''' </summary>
    Public Function GetOmnibusFundsList(v_CompanyID As String, v_MaturityDate As Date?, v_Custodian As String) As DsProCshBo.pBoCshOmnibusFundsSelectDataTable Implements ICashService.GetOmnibusFundsList
        Dim ta As New DsProCshBoTableAdapters.pBoCshOmnibusFundsSelectTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        GetOmnibusFundsList = ta.GetData(v_CompanyID, v_MaturityDate, v_Custodian)
    End Function

    ''' <summary>
    ''' Reverses a placement through ClassReverse, using the two flags that control back-dated
    ''' accounting for the placement and the maturity.
    ''' </summary>
    Public Function ReverseCashMultipleEvent(v_sTranIDPlacement As String, v_bBackAccDatePlace As Boolean, v_bBackAccDateMature As Boolean) As Boolean Implements ICashService.ReverseCashMultipleEvent
        Dim oReverse As New ClassReverse

        ReverseCashMultipleEvent = False
        If oReverse.ReverseCashMultipleEvent(v_sTranIDPlacement, v_bBackAccDatePlace, v_bBackAccDateMature) Then
            ReverseCashMultipleEvent = True
        End If

    End Function
    ''' <summary>
    ''' Same back-dating flags as above, but the reversal is identified by transaction and facility
    ''' IDs and handled by ClassCash.
    ''' </summary>
    Public Function ReverseReverseRepoRecord(v_sTranID As String, v_sFacilityID As String, v_bBackAccDatePlace As Boolean, v_bBackAccDateMature As Boolean) As Boolean Implements ICashService.ReverseReverseRepoRecord
        ReverseReverseRepoRecord = False
        Dim oClassCash As New ClassCash
        If oClassCash.ReverseReverseRepoRecord(v_sTranID, v_sFacilityID, v_bBackAccDatePlace, v_bBackAccDateMature) Then
            ReverseReverseRepoRecord = True
        End If
    End Function

    ''' <summary>
    ''' The untyped DataTable is ByRef, so changes ClassCash makes to it are returned to the client
    ''' with the Boolean result.
    ''' </summary>
    Public Function ReverseRepoCreateBBBC(ByRef v_sDTCol As DataTable, v_sqFundCode As String, v_sPlaceDate As Date, v_sMaturityDate As Date) As Boolean Implements ICashService.ReverseRepoCreateBBBC
        Dim oCash As New ClassCash
        Return oCash.ReverseRepoCreateBBBC(v_sDTCol, v_sqFundCode, v_sPlaceDate, v_sMaturityDate)
    End Function
    ''' <summary>
    ''' This table type belongs to DsProCshBo. It is a distinct type from DsProGenBo's table of the
    ''' same name used by the next method, so the two cannot be swapped.
    ''' </summary>
    Public Function GetMarginByEditqEventTrxID(v_qTrnID As String) As DsProCshBo.BoDORDAVIOPositionTrnDataTable Implements ICashService.GetMarginByEditqEventTrxID
        Dim oDT As New DsProCshBo.BoDORDAVIOPositionTrnDataTable
        Dim ta As New DsProCshBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetMarginByEditqEventTrxID(v_qTrnID)
        Return oDT
    End Function
    ''' <summary>
    ''' Filters position transactions by both transaction ID and master ID through
    ''' GetDataByTrnCodeMasterID.
    ''' </summary>
    Public Function GetPositionTrnByqTrnCodeqMasterID(v_qTrnID As String, v_qMasterID As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ICashService.GetPositionTrnByqTrnCodeqMasterID
        Dim oDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetDataByTrnCodeMasterID(v_qTrnID, v_qMasterID)
        Return oDT
    End Function
    ''' <summary>
    ''' Margin rows for a facility are read from the manual journal table, not the position
    ''' transaction table.
    ''' </summary>
    Public Function GetMarginByqFacilityID(v_qFacID As String) As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable Implements ICashService.GetMarginByqFacilityID
        Dim oDT As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetMarginByqFacilityID(v_qFacID)
        Return oDT
    End Function
    ''' <summary>
    ''' Reverses one margin event by its event ID. The result comes straight from ClassCash.
    ''' </summary>
    Public Function ReverseMargin(v_EventID As String) As Boolean Implements ICashService.ReverseMargin
        Dim oCash As New ClassCash
        Return oCash.ReverseMargin(v_EventID)
    End Function
    ''' <summary>
    ''' Reverses margins by facility ID rather than by a single event. The result comes straight
    ''' from ClassCash.
    ''' </summary>
    Public Function ReverseMarginByFacilityID(v_qFacilityID As String) As Boolean Implements ICashService.ReverseMarginByFacilityID
        Dim oCash As New ClassCash
        Return oCash.ReverseMarginByFacilityID(v_qFacilityID)
    End Function
    ''' <summary>
    ''' The query takes premature date, last maturity date and then fund code, an order that differs
    ''' from this method's parameters.
    ''' </summary>
    Public Function GetUpliftmentListing(v_FundCode As String, v_sPrematureDate As Date, v_sLastMaturityDate As Date) As DsProCshBo.BoDORDAVIOPositionMstHstDataTable Implements ICashService.GetUpliftmentListing
        Dim ta As New DsProCshBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim oDt As New DsProCshBo.BoDORDAVIOPositionMstHstDataTable
        ta.Connection = RiskkCommon.GetConnection
        oDt = ta.GetUpliftedListingbyqFundCodeLastMaturityDate(v_sPrematureDate, v_sLastMaturityDate, v_FundCode)
        Return oDt
    End Function
    ''' <summary>
    ''' Returns the DsProCshBo position transactions that share one event transaction ID.
    ''' </summary>
    Public Function GetTransactionbyqEventTrxID(v_sqEventTrxID As String) As DsProCshBo.BoDORDAVIOPositionTrnDataTable Implements ICashService.GetTransactionbyqEventTrxID
        Dim ta As New DsProCshBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim oDt As New DsProCshBo.BoDORDAVIOPositionTrnDataTable
        ta.Connection = RiskkCommon.GetConnection
        oDt = ta.GetDataByqEventTrxID(v_sqEventTrxID)
        Return oDt
    End Function
    ''' <summary>
    ''' Writes pending Added, Modified and Deleted rows of the facility table through the adapter's
    ''' Update, with no result returned.
    ''' </summary>
    Public Sub UpdateFacilityTrn(v_DT As DsProCshBo.BoCshFacilityTrnDataTable) Implements ICashService.UpdateFacilityTrn
        Dim ta As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Reads one facility's rows, which is the table a client would edit and send back through
    ''' UpdateFacilityTrn.
    ''' </summary>
    Public Function GetFacilitybyFacilityID(v_sqFacilityID As String) As DsProCshBo.BoCshFacilityTrnDataTable Implements ICashService.GetFacilitybyFacilityID
        Dim ta As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
        Dim oDt As New DsProCshBo.BoCshFacilityTrnDataTable
        ta.Connection = RiskkCommon.GetConnection
        oDt = ta.GetFacilityByqFacilityID(v_sqFacilityID)
        Return oDt
    End Function

    ''' <summary>
    ''' v_sUpdateMode and v_sReserveID are passed through unchanged. ClassCash decides which modes
    ''' it accepts and how an existing reservation ID is treated.
    ''' </summary>
    Public Function AddCashReservation(v_sFundCode As String, v_sCurr As String, v_dtReserveStartDate As Date, v_dtReserveEndDate As Date, v_sRemarks As String, v_dbAmount As Double, v_sUpdateMode As String, v_sReserveID As String) As Boolean Implements ICashService.AddCashReservation
        Dim oCashClass As New ClassCash
        AddCashReservation = False
        If oCashClass.AddCashReservation(v_sFundCode, v_sCurr, v_dtReserveStartDate, v_dtReserveEndDate, v_sRemarks, v_dbAmount, v_sUpdateMode, v_sReserveID) Then
            AddCashReservation = True
        End If
    End Function

    ''' <summary>
    ''' Sends a whole reservation table to ClassCash in one call. Only a True from the helper turns
    ''' the preset False into True.
    ''' </summary>
    Public Function AddBatchCashReservation(DTCashReserve As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable) As Boolean Implements ICashService.AddBatchCashReservation
        Dim oCashClass As New ClassCash
        AddBatchCashReservation = False
        If oCashClass.AddBatchCashReservation(DTCashReserve) Then
            AddBatchCashReservation = True
        End If
    End Function

    ''' <summary>
    ''' GetDataBy takes the date first and the fund second, the reverse of this method's parameters.
    ''' </summary>
    Public Function ListCashReservationTrn(v_sFundCode As String, v_dtReserveDate As Date) As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable Implements ICashService.ListCashReservationTrn
        Dim ta As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        Dim oDT As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable = ta.GetDataBy(v_dtReserveDate, v_sFundCode)
        Return oDT
    End Function

    ''' <summary>
    ''' No access modifier is written, so the function is Public by default for a class member. It
    ''' also implements the interface member.
    ''' </summary>
    Function GetBankCharges(v_sTrnCode As String, v_dtSettleDate As Date, v_sGlobalCurr As String, v_dDFBankCharges As Double, v_dMaxAmount As Double, v_sCO_ID As String) As DsProCshBo.sp_CalcBankChargesDataTable Implements ICashService.GetBankCharges
        Dim ta As New DsProCshBoTableAdapters.sp_CalcBankChargesTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' Both Double inputs are converted with CDec. For example, 12.5 becomes 12.5D, while a
        ' Double beyond Decimal's range makes CDec throw OverflowException before the query runs.
        Dim dt As DsProCshBo.sp_CalcBankChargesDataTable = ta.GetData(v_sTrnCode, v_dtSettleDate, v_sGlobalCurr, CDec(v_dDFBankCharges), CDec(v_dMaxAmount), v_sCO_ID)
        Return dt
    End Function

    ''' <summary>
    ''' Accepts the same table type GetBankCharges returns, so a caller can compute charges, review
    ''' the rows, then pass them here with matching settle date, company, currency and transaction
    ''' code.
    ''' </summary>
    Public Function UploadBankChargestoMJ(v_DT As DsProCshBo.sp_CalcBankChargesDataTable, v_dtSettleDate As Date, v_sCompanyID As String, v_sGlobalCurr As String, v_sTrnCode As String) As Boolean Implements ICashService.UploadBankChargestoMJ
        Dim oCash As New ClassCash
        UploadBankChargestoMJ = False

        If oCash.UploadBankChargestoMJ(v_DT, v_dtSettleDate, v_sCompanyID, v_sGlobalCurr, v_sTrnCode) Then
            UploadBankChargestoMJ = True
        End If

    End Function

    ''' <summary>
    ''' Returns the current cash holdings for one fund as of the given trade date.
    ''' </summary>
    Public Function GetCashCurrentHoldingByFundNTradeDate(v_sFundCode As String, v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements ICashService.GetCashCurrentHoldingByFundNTradeDate
        Dim oDT As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetDataByCshCurrentDataByFundNTradeDate(v_sFundCode, v_dtTradeDate)
        Return oDT
    End Function

    ''' <summary>
    ''' The listing is scoped by g_CompanyID, with fund and trade date supplied by the caller.
    ''' </summary>
    Public Function GetFRXTrnListing(v_sFundCode As String, v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ICashService.GetFRXTrnListing
        Dim oDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetFRXListingByFundNDate(g_CompanyID, v_sFundCode, v_dtTradeDate)
        Return oDT
    End Function

    ''' <summary>
    ''' Reverses the FRX events in the untyped table through ClassFX, using a reversal accounting
    ''' date and a reversal date.
    ''' </summary>
    Public Function ReverseFRXEvent(v_DT As DataTable, v_dtRevAccDate As Date, v_dtRevDate As Date) As Boolean Implements ICashService.ReverseFRXEvent
        Dim oFx As New ClassFX
        ReverseFRXEvent = False
        If oFx.ReverseFRXEvent(v_DT, v_dtRevAccDate, v_dtRevDate) Then
            ReverseFRXEvent = True
        End If
    End Function

    ''' <summary>
    ''' Only the unit face value is converted with CDec, while the interest rate stays a Double. The
    ''' counterparty code goes first and the fund code second.
    ''' </summary>
    Public Function GetCshMaturityForNorrotor(v_sFundCode As String, v_sCPCode As String, v_sTradeDate As Date, v_sMaturityDate As Date, v_sUnitFaceValue As Double, v_sInterestRate As Double, v_sCurrency As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ICashService.GetCshMaturityForNorrotor
        Dim oDt As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDt = ta.GetCshMaturityByFundCPUFVRateTradeMaturityDate(v_sCPCode, v_sFundCode, v_sTradeDate, v_sMaturityDate, CDec(v_sUnitFaceValue), v_sInterestRate, v_sCurrency)
        Return oDt
    End Function
    ''' <summary>
    ''' Arguments are reordered for the query: face value as Decimal first, then purchase date,
    ''' maturity date, counterparty, fund, and the Double rate last.
    ''' </summary>
    Public Function GetCshHoldingForNorrotor(v_sFundCode As String, v_sCPCode As String, v_sPurchaseDate As Date, v_sMaturityDate As Date, v_sUnitFaceValue As Double, v_sRate As Double) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements ICashService.GetCshHoldingForNorrotor
        Dim oDt As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDt = ta.GetHoldingByFundCPPurchaseDateUFV(CDec(v_sUnitFaceValue), v_sPurchaseDate, v_sMaturityDate, v_sCPCode, v_sFundCode, v_sRate)
        Return oDt
    End Function
    ''' <summary>
    ''' The query takes transaction code first and fund code second, swapping this method's first
    ''' two parameters.
    ''' </summary>
    Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(v_sFundCode As String, v_sTrnCode As String, v_sTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ICashService.GetPositionTrnbyTrnCodeFundCodeTradeDate
        Dim oDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        oDT = ta.GetDataByTrnCodeFundCodeTradeDate(v_sTrnCode, v_sFundCode, v_sTradeDate)
        Return oDT
    End Function
    ''' <summary>
    ''' Sells one event through ClassCash using a sell date, sell rate, value date, counterparty and
    ''' stock code. The helper's Boolean is returned directly.
    ''' </summary>
    Public Function SellBA(v_EventID As String, v_sSellDate As Date, v_sSellRate As Double, v_sValueDate As Date, v_sCPCode As String, v_sStockCode As String) As Boolean Implements ICashService.SellBA
        Dim oClassCash As New ClassCash
        Return oClassCash.SellBA(v_EventID, v_sSellDate, v_sSellRate, v_sValueDate, v_sCPCode, v_sStockCode)
    End Function
End Class
End Namespace
