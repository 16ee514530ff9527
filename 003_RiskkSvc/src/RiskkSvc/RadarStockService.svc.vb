' Exposes the equity order, allocation, pool, fee and manual-event operations of
' IRadarStockService as a service class whose methods each stand alone. A typical method creates a
' fresh typed table adapter, sets its Connection from RiskkCommon.GetConnection(), runs one query,
' command or Update, and returns the typed DataTable or scalar. The rest pass their arguments
' straight to ClassRadarStock, RiskkUtility or RiskkLimitEngine. Edits travel as DataTables: a
' client reads a table through a Get method, changes rows, and sends the same typed table back to
' the matching Update method, where the adapter writes only the rows whose state changed. The
' class holds no fields, so calls share nothing but the database and those helpers.
Imports System.ServiceModel.Activation
Imports System.ServiceModel
Imports ValmeLor

Namespace RiskkSvc
''' <summary>
''' Many queries are narrowed to the calling user by reading
''' ServiceSecurityContext.Current.PrimaryIdentity.Name. That value exists only when the call
''' carries a WCF security context, because Current is Nothing outside one. GenerateMassAllocation
''' and GetRebalancingMasterView take the identity from RiskkUtility.GetPrimaryIdentity instead, and
''' the price-alert methods take a user ID from the client.
''' </summary>
Public Class RadarStockService
    Implements IRadarStockService

#Region "Pool Orders"

    ''' <summary>
    ''' Hands the instruction ID to ClassRadarStock and returns its untyped DataTable unchanged. The
    ''' columns of that table are decided by the helper, not by a typed dataset.
    ''' </summary>
    Public Function GetInstructionOrderTable(ByVal v_sInstructionID As String) As DataTable Implements IRadarStockService.GetInstructionOrderTable
        Return ClassRadarStock.GetInstructionOrderDT(v_sInstructionID)

    End Function

    ''' <summary>
    ''' Returns every row that the adapter's default GetData query yields. No user, date or fund
    ''' filter is applied in this method.
    ''' </summary>
    Public Function GetFoEqtPositionTrn_Instruction() As DsProEqtFo.FoEqtPositionTrn_InstructionDataTable Implements IRadarStockService.GetFoEqtPositionTrn_Instruction
        Dim daFoEqtPositionTrn_Instruction As New DsProEqtFoTableAdapters.FoEqtPositionTrn_InstructionTableAdapter
        daFoEqtPositionTrn_Instruction.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn_Instruction.GetData()
    End Function

    ''' <summary>
    ''' Follows the same pattern as the equity instruction query above, but reads the bond
    ''' instruction table. Both the adapter and its table type are still declared in DsProEqtFo.
    ''' </summary>
    Public Function GetFoBndPositionTrn_Instruction() As DsProEqtFo.FoBndPositionTrn_InstructionDataTable Implements IRadarStockService.GetFoBndPositionTrn_Instruction
        Dim daFoBndPositionTrn_Instruction As New DsProEqtFoTableAdapters.FoBndPositionTrn_InstructionTableAdapter
        daFoBndPositionTrn_Instruction.Connection = RiskkCommon.GetConnection()
        Return daFoBndPositionTrn_Instruction.GetData()
    End Function

    ''' <summary>
    ''' Sends the pending inserts, updates and deletes held in DT to the database. An empty table
    ''' returns before any adapter or connection is created. It performs the same write as
    ''' UpdateFoEqtPositionTrn; the two differ only in the contract member they implement.
    ''' </summary>
    Public Sub UpdateBreachTrnPositionTrn(ByVal DT As DsProEqtFo.FoEqtPositionTrnDataTable) Implements IRadarStockService.UpdateBreachTrnPositionTrn
        If DT.Rows.Count > 0 Then
            Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
            daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
            daFoEqtPositionTrn.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' Expects a table obtained from one of the FoEqtPositionTrn Get methods and then edited by the
    ''' client. Only rows whose RowState is Added, Modified or Deleted are written, so a table that
    ''' has rows but no changes produces no statements.
    ''' </summary>
    Public Sub UpdateFoEqtPositionTrn(ByVal DT As DsProEqtFo.FoEqtPositionTrnDataTable) Implements IRadarStockService.UpdateFoEqtPositionTrn
        If DT.Rows.Count > 0 Then
            Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
            daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
            daFoEqtPositionTrn.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' Runs the adapter's DeleteAllFoEqtPositionTrn command without any filter argument. Which rows
    ''' it removes is decided entirely by that command.
    ''' </summary>
    Public Sub DeleteAllFoEqtPositionTrn() Implements IRadarStockService.DeleteAllFoEqtPositionTrn
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        daFoEqtPositionTrn.DeleteAllFoEqtPositionTrn()
    End Sub

    ''' <summary>
    ''' Returns the Boolean that ClassRadarStock.SaveRTCOrder reports. Units, price and the
    ''' withdrawal flag all pass through unchanged.
    ''' </summary>
    Public Function AddRTCOrder(v_sFundCode As String, v_sStockCode As String, v_dUnit As Double, v_dPrice As Double, v_bWithdrawal As Boolean) As Boolean Implements IRadarStockService.AddRTCOrder
        Return ClassRadarStock.SaveRTCOrder(v_sFundCode, v_sStockCode, v_dUnit, v_dPrice, v_bWithdrawal)
    End Function

    ''' <summary>
    ''' Forwards the trade ID with the overwritten allocated quantity and each fee component:
    ''' brokerage, clearing fee, stamp duty, SST and other fee. No validation or recomputation
    ''' happens in this method.
    ''' </summary>
    Public Sub UpdateFoEqtPositionTrnForRTCManualOverwriting(v_sTradeID As String, v_dAlloQty As Double, v_dBrokerage As Double, v_dClearingFee As Double, v_dStampDuty As Double, v_dSST As Double, v_dOtherFee As Double) Implements IRadarStockService.UpdateFoEqtPositionTrnForRTCManualOverwriting
        ClassRadarStock.UpdateFoEqtPositionTrnForRTCManualOverwriting(v_sTradeID, v_dAlloQty, v_dBrokerage, v_dClearingFee, v_dStampDuty, v_dSST, v_dOtherFee)
    End Sub

    ''' <summary>
    ''' Looks up position rows by their order breach ID. Compare GetFoEqtOrderByAlloBreachID, which
    ''' keys on the allocation breach ID instead.
    ''' </summary>
    Public Function GetFoEqtOrderByOrderBreachID(v_strOrderBreachID As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderByOrderBreachID
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return dtFoEqtPositionTrn.GetDataByOrderBreachID(v_strOrderBreachID)
    End Function

    ''' <summary>
    ''' Both the stock code and the caller's login name go to the query, so two users asking for the
    ''' same stock can get different rows.
    ''' </summary>
    Public Function GetFoEqtOrderDataByCancellation_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByCancellation_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name
        Return dtFoEqtPositionTrn.GetDataByCancellation_CD(v_strStockCode, LoginUserID)
    End Function

    ''' <summary>
    ''' Returns the cancellation stock list filtered by the caller. A stock picked from this list is
    ''' what GetFoEqtOrderDataByCancellation_CD expects as its argument.
    ''' </summary>
    Public Function GetFoEqtCancellationStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable Implements IRadarStockService.GetFoEqtCancellationStockList_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSecuritySdfSelectTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataForCancellation_CD(LoginUserID)
    End Function

    ''' <summary>
    ''' Reads position rows for one order ID. No user filter is applied here.
    ''' </summary>
    Public Function GetFoEqtOrderDataByOrderID(ByVal v_sOrderID As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByOrderID
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByOrderID(v_sOrderID)
    End Function

    ''' <summary>
    ''' Uses the same select-view adapter as the cancellation, amendment, reallocation and
    ''' allocation stock lists. Only the query method differs, and each is given the caller's login.
    ''' </summary>
    Public Function GetFoEqtCombinationStockList() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable Implements IRadarStockService.GetFoEqtCombinationStockList
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSecuritySdfSelectTableAdapter
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataForCombination(LoginUserID)
    End Function

    ''' <summary>
    ''' Filters by stock, counterparty code and transaction type, plus the caller's login. The
    ''' arguments are passed in the same order as this signature.
    ''' </summary>
    Public Function GetFoEqtOrderDataByStock_Broker_TranType(ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sTranType As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByStock_Broker_TranType
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataByStock_Broker_TranType(v_sStockCode, v_sCPCode, v_sTranType, LoginUserID)
    End Function

    ''' <summary>
    ''' Unlike most list queries here, the broker lookup for a stock is not narrowed to the calling
    ''' user.
    ''' </summary>
    Public Function GetFoEqtOrderData_BrokerByStock(ByVal v_sStockCode As String) As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectByBrokerDataTable Implements IRadarStockService.GetFoEqtOrderData_BrokerByStock
        Dim dtFoEqtPositionTrnSecuritySdf As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSecuritySdfSelectByBrokerTableAdapter()
        dtFoEqtPositionTrnSecuritySdf.Connection = RiskkCommon.GetConnection()
        Return dtFoEqtPositionTrnSecuritySdf.GetBrokerForCombinationByStock(v_sStockCode)
    End Function

    ''' <summary>
    ''' Returns the amendment stock list for the caller. A stock chosen from it is fed to
    ''' GetFoEqtOrderDataByAmendment_CD.
    ''' </summary>
    Public Function GetFoEqtAmendmentStockList() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable Implements IRadarStockService.GetFoEqtAmendmentStockList
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSecuritySdfSelectTableAdapter
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataForAmendment(LoginUserID)
    End Function

    ''' <summary>
    ''' The table created on this line is replaced by the adapter's result two lines below. The
    ''' caller therefore receives the table built by GetDataByAmendment_CD.
    ''' </summary>
    Public Function GetFoEqtOrderDataByAmendment_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByAmendment_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name
        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByAmendment_CD(v_strStockCode, LoginUserID)

        Return dtFoEqtPositionTrn
    End Function

    ''' <summary>
    ''' Takes the order group ID as its only key. GetOrderDataTableForAllocation below takes the
    ''' same key plus an amend flag.
    ''' </summary>
    Public Function GetOrderDataTableForAmendment(ByVal v_strOrderGrpID As String) As DataTable Implements IRadarStockService.GetOrderDataTableForAmendment
        Return ClassRadarStock.GetOrderDataTableForAmendment(v_strOrderGrpID)

    End Function

    ''' <summary>
    ''' Passes the order group and the amend flag to ClassRadarStock, which builds the returned
    ''' table.
    ''' </summary>
    Public Function GetOrderDataTableForAllocation(ByVal v_strOrderGrpID As String, ByVal v_bAmend As Boolean) As DataTable Implements IRadarStockService.GetOrderDataTableForAllocation
        Return ClassRadarStock.GetOrderDataTableForAllocation(v_strOrderGrpID, v_bAmend)
    End Function

    ''' <summary>
    ''' Takes a client DataTable plus the married-deal code, rate and price. It returns whatever
    ''' table ClassRadarStock.GetBrokerageFeeByTable builds from them.
    ''' </summary>
    Public Function GetBrokerageFeeByTable(ByVal v_DT As DataTable, ByVal v_strMarriedDeal As String, ByVal v_dRate As Double, ByVal v_dPrice As Double) As DataTable Implements IRadarStockService.GetBrokerageFeeByTable
        Return ClassRadarStock.GetBrokerageFeeByTable(v_DT, v_strMarriedDeal, v_dRate, v_dPrice)
    End Function

    ''' <summary>
    ''' Looks up position rows by allocation breach ID.
    ''' </summary>
    Public Function GetFoEqtOrderByAlloBreachID(v_strAlloBreachID As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderByAlloBreachID
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()

        Return dtFoEqtPositionTrn.GetDataByAlloBreachID(v_strAlloBreachID)
    End Function

    ''' <summary>
    ''' Runs the pool fund allocation summary query without any argument.
    ''' </summary>
    Public Function GetPoolFundAllocationSummary() As DsProEqtFo.PoolFundAllocationSummaryDataTable Implements IRadarStockService.GetPoolFundAllocationSummary
        Dim ta As New DsProEqtFoTableAdapters.PoolFundAllocationSummaryTableAdapter
        ta.Connection = RiskkCommon.GetConnection()

        Return ta.GetData()
    End Function

    ''' <summary>
    ''' Passes the identity from RiskkUtility.GetPrimaryIdentity to the adapter's
    ''' GenerateMassAllocation command. Nothing is returned, so callers must query again to see any
    ''' rows the command produced.
    ''' </summary>
    Public Sub GenerateMassAllocation() Implements IRadarStockService.GenerateMassAllocation
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim PrimaryIdentity As String = RiskkUtility.GetPrimaryIdentity()
        daFoEqtPositionTrn.GenerateMassAllocation(PrimaryIdentity)
    End Sub

    ''' <summary>
    ''' Returns the reallocation stock list for the caller. It pairs with
    ''' GetFoEqtOrderDataByReAllocation_CD, which loads orders for one of those stocks.
    ''' </summary>
    Public Function GetFoEqtReAllocationStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable Implements IRadarStockService.GetFoEqtReAllocationStockList_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSecuritySdfSelectTableAdapter
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataForReAllocation_CD(LoginUserID)
    End Function

    ''' <summary>
    ''' Uses the stock code and the caller's login, as the cancellation and amendment order queries
    ''' do.
    ''' </summary>
    Public Function GetFoEqtOrderDataByReAllocation_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByReAllocation_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataByReAllocation_CD(v_strStockCode, LoginUserID)
    End Function

    ''' <summary>
    ''' The settlement-date calculation lives in RiskkUtility; this method only exposes it through
    ''' the service.
    ''' </summary>
    Public Function GetSettleDate(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String) As Date Implements IRadarStockService.GetSettleDate
        Return RiskkUtility.GetSettleDate(v_dtTradeDate, v_sStockCode)
    End Function


    ''' <summary>
    ''' The service name says stock code while the helper resolves by equity link. The same string
    ''' is passed to both.
    ''' </summary>
    Public Function GetExchangeByStockCode(v_sStockCode As String) As String Implements IRadarStockService.GetExchangeByStockCode
        Return ClassRadarStock.GetExchangeByEqtLink(v_sStockCode)
    End Function

    ''' <summary>
    ''' CDbl converts the scalar query result. Under Visual Basic rules a Nothing result converts to
    ''' 0, while DBNull.Value raises InvalidCastException.
    ''' </summary>
    Public Function GetAvgCostSCByAllFundDateStock(v_dtDate As DateTime, v_sStockCode As String) As Double Implements IRadarStockService.GetAvgCostSCByAllFundDateStock
        Dim daBoDORDAVIOPositionMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter()
        daBoDORDAVIOPositionMstHst.Connection = RiskkCommon.GetConnection()
        Return CDbl(daBoDORDAVIOPositionMstHst.GetAvgCostSCByAllFundDateStock(v_dtDate, v_sStockCode))
    End Function
    ''' <summary>
    ''' Applies the same conversion rules as above, and adds a fund code to the date and stock
    ''' filter.
    ''' </summary>
    Public Function GetAvgCostSCByDateFundStock(v_dtDate As DateTime, v_sFundCode As String, v_sStockCode As String) As Double Implements IRadarStockService.GetAvgCostSCByDateFundStock
        Dim daBoDORDAVIOPositionMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter()
        daBoDORDAVIOPositionMstHst.Connection = RiskkCommon.GetConnection()
        Return CDbl(daBoDORDAVIOPositionMstHst.GetAvgCostSCByDateFundStock(v_dtDate, v_sFundCode, v_sStockCode))
    End Function
    ''' <summary>
    ''' Filters by fund group and history date rather than by a single fund. The scalar result goes
    ''' through the same CDbl conversion.
    ''' </summary>
    Public Function GetAvgCostFCEQT_ByDateFundGrpStock(v_dtHistoryDate As DateTime, v_sFundGrpCode As String, v_sStockCode As String) As Double Implements IRadarStockService.GetAvgCostFCEQT_ByDateFundGrpStock
        Dim daBoDORDAVIOPositionMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter()
        daBoDORDAVIOPositionMstHst.Connection = RiskkCommon.GetConnection()
        Return CDbl(daBoDORDAVIOPositionMstHst.GetAvgCostFC_EQTByDateFundGrpStock(v_dtHistoryDate, v_sFundGrpCode, v_sStockCode))
    End Function

    ''' <summary>
    ''' The adapter receives fund, stock and counterparty in the same order as this signature.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByFundStockCP(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByFundStockCP
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByFundStockCP(v_sFundCode, v_sStockCode, v_sCPCode)
    End Function
    ''' <summary>
    ''' Reads the fund's NAV history row for the business date returned by
    ''' RiskkUtility.GetBoBizDate(0, -1) and returns the NAV of the first row. When no row exists
    ''' for that date the result is 0 rather than an error. GetRadarStockOrderByFund_View divides by
    ''' this value.
    ''' </summary>
    Public Function GetNAVByFund(ByVal v_sFundCode As String) As Double Implements IRadarStockService.GetNAVByFund
        Dim dtBOAAANavTwrrHst As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter()
        dtBOAAANavTwrrHst.Connection = RiskkCommon.GetConnection()
        ' The empty table created on this line is immediately replaced by the query result.
        Dim dtBoDORDAVIONavTwrr As New DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        dtBoDORDAVIONavTwrr = dtBOAAANavTwrrHst.GetDataByFundDate(v_sFundCode, RiskkUtility.GetBoBizDate(0, -1))
        Dim dNAV As Double
        If dtBoDORDAVIONavTwrr.Rows.Count > 0 Then
            dNAV = dtBoDORDAVIONavTwrr(0).NAV
        Else
            dNAV = 0
        End If

        Return dNAV
    End Function

    ''' <summary>
    ''' Runs the same query as GetFoEqtPositionTrnByStockCode_Active, and both pass the caller's
    ''' login.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByStockCode(ByVal StockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByStockCode
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByStockCode_Active(StockCode, ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Function

    ''' <summary>
    ''' In Visual Basic, assigning to the function name sets its return value. The result is the
    ''' typed table from ClassRadarStock.GetFundBroExp.
    ''' </summary>
    Public Function GetBrokerExpoByFund(ByVal FundCode As String, ByVal ProductType As String, ByVal StartDate As Date, ByVal EndDate As Date) As DsProGenBo.pBoDORDAVIOPositionTrnFundBrokerExpDataTable Implements IRadarStockService.GetBrokerExpoByFund
        GetBrokerExpoByFund = ClassRadarStock.GetFundBroExp(FundCode, ProductType, StartDate, EndDate)
    End Function

    ''' <summary>
    ''' The company comes from the global MdlGlobalVariable.g_CompanyID, not from the caller.
    ''' </summary>
    Public Function GetBrokerExpoByCompany(ByVal ProductType As String, ByVal StartDate As Date, ByVal EndDate As Date) As DsProGenBo.pBoDORDAVIOPositionTrnComBrokerExpDataTable Implements IRadarStockService.GetBrokerExpoByCompany
        Return ClassRadarStock.GetComBroExp(MdlGlobalVariable.g_CompanyID, ProductType, StartDate, EndDate)
    End Function

    ''' <summary>
    ''' Runs the allocation order query for one stock, filtered by the caller.
    ''' GetFoEqtOrderStockList_CD supplies the matching stock list.
    ''' </summary>
    Public Function GetFoEqtOrderDataByStockCode_Allo_CD(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByStockCode_Allo_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return dtFoEqtPositionTrn.GetDataByStockCode_Allo_CD(v_strStockCode, LoginUserID)
    End Function

    ''' <summary>
    ''' Returns the allocation stock list for the caller. As in the amendment order query, the table
    ''' created first is replaced by the adapter's result.
    ''' </summary>
    Public Function GetFoEqtOrderStockList_CD() As DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable Implements IRadarStockService.GetFoEqtOrderStockList_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFo.pv_FoEqtPositionTrnSecuritySdfSelectDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSecuritySdfSelectTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name
        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetDataForAllocation_CD(LoginUserID)

        Return dtFoEqtPositionTrn
    End Function

    ''' <summary>
    ''' Loads all position rows of an order group. No user filter is applied.
    ''' </summary>
    Public Function GetFoEqtOrderDataByOrdGrpID(ByVal OrderGrpID As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtOrderDataByOrdGrpID
        Dim dtFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByOrderGrpID(OrderGrpID)

        Return dtFoEqtPositionTrn
    End Function

    ''' <summary>
    ''' The adapter method takes the omnibus fund group code first and the order group ID second.
    ''' The arguments are therefore passed in the reverse of this method's signature; keep that
    ''' order if either side changes.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode(ByVal v_sOrderGrpID As String, ByVal v_sOmnibusFundGrpCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByOrdGrpID_OmnibusFundGrpCode
        Dim dtFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        dtFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return dtFoEqtPositionTrn.GetDataByOrderGrpID_OmnibusFundGrpCode(v_sOmnibusFundGrpCode, v_sOrderGrpID)
    End Function

    ''' <summary>
    ''' The fee helpers below share one shape: a method code, counterparty, stock, this trade's
    ''' amount, the total amount, and an optional settlement currency that defaults to Nothing. All
    ''' computation happens in ClassRadarStock.
    ''' </summary>
    Public Function GetCalClearingFee(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal StockCode As String, ByVal TranAmount As Double, ByVal TotalTranAmount As Double, Optional v_sSettCurr As String = Nothing) As Double Implements IRadarStockService.GetCalClearingFee
        Return ClassRadarStock.CalcClearingFee(v_sMethod, v_sCPCode, StockCode, TranAmount, TotalTranAmount, v_sSettCurr)
    End Function

    ''' <summary>
    ''' Stamp duty also receives an exchange rate, which the other fee helpers do not take.
    ''' </summary>
    Public Function GetCalStampDutyFee(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal StockCode As String, ByVal TranAmount As Double, ByVal TotalTranAmount As Double, v_dExchgRate As Double, Optional v_sSettCurr As String = Nothing) As Double Implements IRadarStockService.GetCalStampDutyFee
        Return ClassRadarStock.CalcStampDuty(v_sMethod, v_sCPCode, StockCode, TranAmount, TotalTranAmount, v_dExchgRate, v_sSettCurr)
    End Function

    ''' <summary>
    ''' Brokerage also needs the fund, the married-deal code and rate, and the unit count. These go
    ''' to ClassRadarStock.CalcBrokerageFee in the order shown.
    ''' </summary>
    Public Function GetCalBrokerageFee(ByVal v_sMethod As String, ByVal FundCode As String, ByVal StockCode As String, ByVal CPCode As String, ByVal MarriedDeal As String, ByVal MarriedDealRate As Double, ByVal TranAmount As Double, ByVal TotalTranAmount As Double, ByVal v_dUnit As Double, Optional v_sSettCurr As String = Nothing) As Double Implements IRadarStockService.GetCalBrokerageFee
        Return ClassRadarStock.CalcBrokerageFee(v_sMethod, FundCode, StockCode, CPCode, MarriedDeal, MarriedDealRate, TranAmount, TotalTranAmount, v_dUnit, v_sSettCurr)
    End Function

    ''' <summary>
    ''' Passes through to ClassRadarStock.CalcVATF with the same argument order.
    ''' </summary>
    Public Function GetCalVATF(ByVal v_sMethod As String, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_dTranAmt As Double, ByVal v_dTotTranAmt As Double, Optional v_sSettCur As String = Nothing) As Double Implements IRadarStockService.GetCalVATF
        Return ClassRadarStock.CalcVATF(v_sMethod, v_sCPCode, v_sStockCode, v_dTranAmt, v_dTotTranAmt, v_sSettCur)
    End Function
    ''' <summary>
    ''' Passes through to ClassRadarStock.CalcSalesTax with the same argument order.
    ''' </summary>
    Public Function GetCalSalesTax(v_sMethod As String, v_sCPCode As String, v_sStockCode As String, v_dTranAmt As Double, v_dTotTranAmt As Double, Optional v_sSettCur As String = Nothing) As Double Implements IRadarStockService.GetCalSalesTax
        Return ClassRadarStock.CalcSalesTax(v_sMethod, v_sCPCode, v_sStockCode, v_dTranAmt, v_dTotTranAmt, v_sSettCur)
    End Function

    ''' <summary>
    ''' This is the only fee here that receives the buy/sell side, passed as the first argument.
    ''' </summary>
    Public Function GetCalTransactionLevy(v_sBuySell As String, v_sMethod As String, v_sCPCode As String, v_sStockCode As String, v_dTranAmt As Double, v_dTotTranAmt As Double, Optional v_sSettCur As String = Nothing) As Double Implements IRadarStockService.GetCalTransactionLevy
        Return ClassRadarStock.CalcTransactionLevy(v_sBuySell, v_sMethod, v_sCPCode, v_sStockCode, v_dTranAmt, v_dTotTranAmt, v_sSettCur)
    End Function

    ''' <summary>
    ''' Runs the same GetDataByStatus query as GetFoEqtPositionTrnByStatus. The status string alone
    ''' decides which rows come back.
    ''' </summary>
    Public Function GetManagerAlloBreach_CD(v_strStatus As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetManagerAlloBreach_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByStatus(v_strStatus)
        Return dtFoEqtPositionTrn
    End Function

    ''' <summary>
    ''' Returns a scalar total NAV converted by CDbl. The adapter takes the fund group first and the
    ''' date second, the reverse of this signature.
    ''' </summary>
    Public Function GetTotalNAVByFundGrpDate(v_dtValueDate As Date, v_strFundGrpCode As String) As Double Implements IRadarStockService.GetTotalNAVByFundGrpDate
        Dim dtBoDORDAVIONavTwrrHst As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter()
        dtBoDORDAVIONavTwrrHst.Connection = RiskkCommon.GetConnection()
        Return CDbl(dtBoDORDAVIONavTwrrHst.GetTotalNAVByFundGrpDate(v_strFundGrpCode, v_dtValueDate))
    End Function

    ''' <summary>
    ''' Here too the adapter takes the fund code before the date.
    ''' </summary>
    Public Function GetNAVTWRRByFundDate(v_dtValueDate As Date, v_strFundCode As String) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable Implements IRadarStockService.GetNAVTWRRByFundDate
        Dim dtBoDORDAVIONavTwrrHst As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter()
        dtBoDORDAVIONavTwrrHst.Connection = RiskkCommon.GetConnection()
        Return dtBoDORDAVIONavTwrrHst.GetDataByFundDate(v_strFundCode, v_dtValueDate)
    End Function

    ''' <summary>
    ''' Returns the raw status query result for any status string the client supplies.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByStatus(v_Status As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByStatus
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByStatus(v_Status)
    End Function

    ''' <summary>
    ''' Takes no arguments; the query itself decides which breach requests qualify.
    ''' </summary>
    Public Function GetManagerBreachOrderRequest_CD() As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetManagerBreachOrderRequest_CD
        Dim dtFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByManagerBreachRequest_CD()
        Return dtFoEqtPositionTrn
    End Function

    ''' <summary>
    ''' Sums AlloQty across every row returned for the stock, transaction code and fund. With rows
    ''' of AlloQty 100 and 250 the result is 350, and with no rows it is 0.0.
    ''' </summary>
    Public Function GetStockAllocatedHolding(ByVal v_strStockCode As String, ByVal v_strTrnCode As String, ByVal v_strFundCode As String) As Double Implements IRadarStockService.GetStockAllocatedHolding
        Dim dHolding As Double = 0.0
        Dim dtFoEqtPositionTrn As New DsProEqtFo.FoEqtPositionTrnDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()

        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetDataByStockAllocated(v_strStockCode, v_strTrnCode, v_strFundCode)
        ' The count check only guards the loop; an empty table would already give zero iterations.
        If dtFoEqtPositionTrn.Rows.Count > 0 Then
            For i As Integer = 0 To dtFoEqtPositionTrn.Rows.Count - 1
                dHolding = dHolding + dtFoEqtPositionTrn(i).AlloQty
            Next
        End If
        Return dHolding
    End Function

    ''' <summary>
    ''' Passes the manager to ClassRadarStock and returns its untyped fund table.
    ''' </summary>
    Public Function GetFundsByManager(v_strManager As String) As DataTable Implements IRadarStockService.GetFundsByManager
        Return ClassRadarStock.GetFundsByManager(v_strManager)
    End Function

    ''' <summary>
    ''' The helper called is GetFundsByFundGrps; the fund group string passes unchanged.
    ''' </summary>
    Public Function GetFundsByFundGrp(v_sFundGrp As String) As DataTable Implements IRadarStockService.GetFundsByFundGrp
        Return ClassRadarStock.GetFundsByFundGrps(v_sFundGrp)
    End Function

    Public Function GetFundsByStrategy(v_sStrategy As String) As DataTable Implements IRadarStockService.GetFundsByStrategy
        Return ClassRadarStock.GetFundsByStrategy(v_sStrategy)
    End Function

    ''' <summary>
    ''' Returns the stock details table built by ClassRadarStock for the given stock and transaction
    ''' mode.
    ''' </summary>
    Public Function GetStockDetails(v_strStockCode As String, v_strTranMode As String) As DataTable Implements IRadarStockService.GetStockDetails
        Return ClassRadarStock.GetStockDetails(v_strStockCode, v_strTranMode)
    End Function

    ''' <summary>
    ''' Runs the limit check through ClassRadarStock over the client's table. Both optional flags
    ''' default to False when omitted and are passed straight through.
    ''' </summary>
    Public Function GetLatestLimitEngine(ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_dPrice As Double, ByVal v_strStockCode As String, ByVal v_DT As DataTable, Optional ByVal v_bSaveCheck As Boolean = False, Optional ByVal v_bAmendment As Boolean = False) As DataTable Implements IRadarStockService.GetLatestLimitEngine
        Return ClassRadarStock.GetLatestLimitEngine(v_strTranMode, v_strOrderAllo, v_dPrice, v_strStockCode, v_DT, v_bSaveCheck, v_bAmendment)
    End Function

    ''' <summary>
    ''' Calls ClassRadarStock.GetLatestLimitEngineSingleRow for each row whose qStockCode text
    ''' equals v_sStockCode, passing that row together with its whole table. The comparison is an
    ''' exact string match on ToString, so a DBNull code becomes "" and matches only an empty
    ''' v_sStockCode. The same v_DT instance is returned, carrying whatever the helper changed.
    ''' </summary>
    Public Function GetLatestLimitEngineSingleRow(ByVal v_DT As DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DataTable Implements IRadarStockService.GetLatestLimitEngineSingleRow
        For i = 0 To v_DT.Rows.Count - 1
            If v_DT(i)("qStockCode").ToString() = v_sStockCode Then
                ClassRadarStock.GetLatestLimitEngineSingleRow(v_DT(i), v_sFundCode, v_DT)
            End If
        Next
        Return v_DT
    End Function

    ''' <summary>
    ''' The batch variant does not filter by stock. It calls the same helper for every row whose
    ''' BuySell text is exactly "BUY" or "SELL"; any other value, including lower case or empty,
    ''' leaves the row untouched. The code held in vTranMode only decides whether the call happens.
    ''' </summary>
    Public Function GetLatestLimitEngineSingleRow_Batch(ByVal v_DT As DataTable, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DataTable Implements IRadarStockService.GetLatestLimitEngineSingleRow_Batch
        Dim vTranMode As String = ""
        For i = 0 To v_DT.Rows.Count - 1
            ' Reset for each row so that a previous row's side never carries over.
            vTranMode = ""
            If v_DT(i)("BuySell").ToString = "BUY" Then
                vTranMode = "B"
            ElseIf v_DT(i)("BuySell").ToString = "SELL" Then
                vTranMode = "S"
            End If

            If vTranMode <> "" Then
                ClassRadarStock.GetLatestLimitEngineSingleRow(v_DT(i), v_sFundCode, v_DT)
            End If
        Next
        Return v_DT
    End Function

    ''' <summary>
    ''' Hands the user ID, manager or strategy, fund or strategy, and exchange to ClassRadarStock,
    ''' which returns the table of valid brokers.
    ''' </summary>
    Public Function GetFundValidBrokers(ByVal v_UID As String, _
                                        ByVal v_sManagerStrategy As String, _
                                        ByVal v_sFundORStrategy As String, _
                                        ByVal v_sExchange As String) As DataTable Implements IRadarStockService.GetFundValidBrokers
        Return ClassRadarStock.GetFundValidBrokers(v_UID, v_sManagerStrategy, v_sFundORStrategy, v_sExchange)
    End Function

    ''' <summary>
    ''' The multi-fund breach check takes the client's table plus stock, transaction mode, order
    ''' price and the order/allocation selector.
    ''' </summary>
    Public Function GetLimitBreachesMultiFund(v_DT As DataTable, v_strStockCode As String, v_strTranMode As String, v_dOrderPrice As Double, v_strOrderAllo As String) As DataTable Implements IRadarStockService.GetLimitBreachesMultiFund
        Return ClassRadarStock.GetLimitBreachesMultiFund(v_DT, v_strStockCode, v_strTranMode, v_dOrderPrice, v_strOrderAllo)
    End Function

    ''' <summary>
    ''' The single-fund variant needs only the table and the fund code.
    ''' </summary>
    Public Function GetLimitBreachesSingleFund(v_DT As DataTable, v_sFundCode As String) As DataTable Implements IRadarStockService.GetLimitBreachesSingleFund
        Return ClassRadarStock.GetLimitBreachesSingleFund(v_DT, v_sFundCode)
    End Function

    ''' <summary>
    ''' Returns the breach approval table for the given order/allocation value.
    ''' </summary>
    Public Function GetBreachApprovalStatus(v_strOrderAllo As String) As DataTable Implements IRadarStockService.GetBreachApprovalStatus
        Return ClassRadarStock.GetBreachApprovalStatus(v_strOrderAllo)
    End Function

    ''' <summary>
    ''' Returns the Boolean reported by ClassRadarStock.SaveOrderSingleFund.
    ''' </summary>
    Public Function SaveOrderSingleFund(v_DT As DataTable, v_sFundCode As String) As Boolean Implements IRadarStockService.SaveOrderSingleFund
        Return ClassRadarStock.SaveOrderSingleFund(v_DT, v_sFundCode)
    End Function

    ''' <summary>
    ''' Returns the string produced by ClassRadarStock.SaveInstructionOrder. The cross-trade flag
    ''' travels as an Integer here but as a Boolean in GetVetoMultiFund.
    ''' </summary>
    Public Function SaveInstructionOrder(v_DT As DataTable, v_sTranMode As String, v_dTranPrice As Double, v_dtTradeDate As Date,
                                       v_dtSettleDate As Date, v_sCPCode As String, v_sSettleCurrency As String, v_iCrossTrade As Integer) As String Implements IRadarStockService.SaveInstructionOrder
        Return ClassRadarStock.SaveInstructionOrder(v_DT, v_sTranMode, v_dTranPrice, v_dtTradeDate, v_dtSettleDate, v_sCPCode, v_sSettleCurrency, v_iCrossTrade)
    End Function

    ''' <summary>
    ''' Works like SaveInstructionOrder, but also passes a price limit and the stock code. The
    ''' result is the helper's string.
    ''' </summary>
    Public Function SaveDiscreationarOrder(v_DT As DataTable, v_sTranMode As String, v_dTranPrice As Double, v_dtTradeDate As Date,
                                       v_dtSettleDate As Date, v_sCPCode As String, v_sSettleCurrency As String, v_dPriceLimit As Double, v_sStockCode As String, v_iCrossTrade As Integer) As String Implements IRadarStockService.SaveDiscreationarOrder
        Return ClassRadarStock.SaveDiscreationarOrder(v_DT, v_sTranMode, v_dTranPrice, v_dtTradeDate, v_dtSettleDate, v_sCPCode, v_sSettleCurrency, v_dPriceLimit, v_sStockCode, v_iCrossTrade)
    End Function

    ''' <summary>
    ''' Returns the settlement length as an Integer computed by ClassRadarStock.
    ''' </summary>
    Public Function GetSettlementLength(ByVal v_strStockCode As String) As Integer Implements IRadarStockService.GetSettlementLength
        Return ClassRadarStock.GetSettlementLength(v_strStockCode)
    End Function

    ''' <summary>
    ''' Loads the confirmation rows for a transaction code and turns negative GrossProceed and
    ''' NetProceed values positive, so the printout shows magnitudes only. For example, -1500
    ''' becomes 1500 and 800 stays 800. The flips happen in memory and are not written back.
    ''' </summary>
    Public Function GetDataForPrintConfirmation(v_strTrnCode As String) As DsProEqtFo.pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable Implements IRadarStockService.GetDataForPrintConfirmation
        Dim dtFoEqtPositionTrn As New DsProEqtFo.pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.pv_FoEqtPositionTrnSelectForPrintConfirmationTableAdapter()
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        dtFoEqtPositionTrn = daFoEqtPositionTrn.GetData(v_strTrnCode)

        If dtFoEqtPositionTrn.Rows.Count > 0 Then
            For i As Integer = 0 To dtFoEqtPositionTrn.Rows.Count - 1
                ' CDbl on a DBNull amount raises InvalidCastException, so each row must carry both
                ' amounts.
                If CDbl(dtFoEqtPositionTrn(i)("GrossProceed")) < 0 Then
                    dtFoEqtPositionTrn(i)("GrossProceed") = CDbl(dtFoEqtPositionTrn(i)("GrossProceed")) * -1
                End If
                If CDbl(dtFoEqtPositionTrn(i)("NetProceed")) < 0 Then
                    dtFoEqtPositionTrn(i)("NetProceed") = CDbl(dtFoEqtPositionTrn(i)("NetProceed")) * -1
                End If
            Next
        End If
        Return dtFoEqtPositionTrn
    End Function

    ''' <summary>
    ''' The adapter expects history date, product type, fund and benchmark in that order, which
    ''' differs from this signature.
    ''' </summary>
    Public Function GetMstFundView(v_strFundCode As String, v_dtHistoryDate As Date, ByVal v_sProductType As String,
                                   ByVal v_sIndexBenchmark As String) As DsProEqtFo.pBoDORDAVIOPositionMstHstSelectByFundViewDataTable Implements IRadarStockService.GetMstFundView
        Dim daHoldings As New DsProEqtFoTableAdapters.pBoDORDAVIOPositionMstHstSelectByFundViewTableAdapter
        daHoldings.Connection = RiskkCommon.GetConnection()

        Return daHoldings.GetDataByFundView(v_dtHistoryDate, v_sProductType, v_strFundCode, v_sIndexBenchmark)
    End Function

    ''' <summary>
    ''' Returns the live position rows for one fund, with no user filter.
    ''' </summary>
    Public Function GetFOTransByFund(v_strFundCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFOTransByFund
        Dim daTran As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daTran.Connection = RiskkCommon.GetConnection()

        Return daTran.GetDataByFund(v_strFundCode)
    End Function

    ''' <summary>
    ''' Returns the fund group view of transactions for the given benchmark.
    ''' </summary>
    Public Function GetFoTransByFundGrp(v_strFundGrpCode As String, v_sBenchMark As String) As DsProEqtFo.FoEqtPositionTrn_FundViewByFundGrpDataTable Implements IRadarStockService.GetFoTransByFundGrp
        Dim daTran As New DsProEqtFoTableAdapters.FoEqtPositionTrn_FundViewByFundGrpTableAdapter
        daTran.Connection = RiskkCommon.GetConnection()

        Return daTran.GetDataByFundGroup_FundView(v_strFundGrpCode, v_sBenchMark)
    End Function

    ''' <summary>
    ''' Returns the stock view of historic positions for the date, filtered by the caller.
    ''' </summary>
    Public Function GetMstStockView(v_strStockCode As String, v_dtHistoryDate As Date) As DsProEqtFo.BoDORDAVIOPositionMstHstSelectByStockViewDataTable Implements IRadarStockService.GetMstStockView
        Dim daBoDORDAVIOPositionMstHst As New DsProEqtFoTableAdapters.BoDORDAVIOPositionMstHstSelectByStockViewTableAdapter
        daBoDORDAVIOPositionMstHst.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name
        Return daBoDORDAVIOPositionMstHst.GetData(v_dtHistoryDate, v_strStockCode, LoginUserID)
    End Function

    ''' <summary>
    ''' An empty omnibus group selects the unfiltered query. Because Visual Basic treats a Nothing
    ''' string as equal to "", Nothing also takes that branch.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByAll_F(ByVal v_sStockCode As String, ByVal v_sOmnibusGroup As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByAll_F
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        If v_sOmnibusGroup = "" Then
            Return daFoEqtPositionTrn.GetDataByStockCodeAll_F(v_sStockCode)
        Else
            Return daFoEqtPositionTrn.GetDataByStockCodeAll_F_OmnibusGroup(v_sStockCode, v_sOmnibusGroup)
        End If
    End Function

    ''' <summary>
    ''' Returns the active position rows visible to the caller.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByActive() As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByActive
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByActive(ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Function

    Public Function GetFoEqtPositionTrnByStockCode_Active(ByVal v_strStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByStockCode_Active
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByStockCode_Active(v_strStockCode, ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Function

    ''' <summary>
    ''' Reads live position rows by qStkTrnID. GetFoEqtPositionTrnHstByqStkTrnID runs the same
    ''' lookup on the history table.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByqStkTrnID(v_sqStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByqStkTrnID
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByqStkTrnID(v_sqStkTrnID)
    End Function


    ''' <summary>
    ''' Clears the batch transaction table through the adapter's DeleteAllTran command.
    ''' GetFoEqtBatchTrn and UpdateFoEqtBatchTran read and write the same table.
    ''' </summary>
    Public Sub DeleteAllTran() Implements IRadarStockService.DeleteAllTran
        Dim daBatchTrn As New DsProEqtFoTableAdapters.FoEqtBatchTrnTableAdapter
        daBatchTrn.Connection = RiskkCommon.GetConnection()
        daBatchTrn.DeleteAllTran()
    End Sub

    ''' <summary>
    ''' Unlike the position updates above, this method has no empty-table check. An empty table
    ''' simply produces no statements.
    ''' </summary>
    Public Sub UpdateFoEqtBatchTran(ByVal DT As DsProEqtFo.FoEqtBatchTrnDataTable) Implements IRadarStockService.UpdateFoEqtBatchTran
        Dim daBatchTran As New DsProEqtFoTableAdapters.FoEqtBatchTrnTableAdapter
        daBatchTran.Connection = RiskkCommon.GetConnection()
        daBatchTran.Update(DT)
    End Sub

    Public Function GetFoEqtBatchTrn() As DsProEqtFo.FoEqtBatchTrnDataTable Implements IRadarStockService.GetFoEqtBatchTrn
        Dim daBatchTran As New DsProEqtFoTableAdapters.FoEqtBatchTrnTableAdapter
        daBatchTran.Connection = RiskkCommon.GetConnection()
        Return daBatchTran.GetData()
    End Function

    ''' <summary>
    ''' Looks up the stock's StockCycle in aaDORDAVIOSecuritySdf through GetDesc and turns it into a
    ''' back-office business date with offset -1. It then reads the price rows for that date and
    ''' stock, with the third argument fixed at 1. The first row's Price is returned, or 0 when no
    ''' price exists.
    ''' </summary>
    Public Function GetPriceClosed(v_sStockCode As String) As Double Implements IRadarStockService.GetPriceClosed
        Dim daDORDAVIOPriceSdf As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtDORDAVIOPriceSdf As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim dPrice As Double
        daDORDAVIOPriceSdf.Connection = RiskkCommon.GetConnection()
        dtDORDAVIOPriceSdf = daDORDAVIOPriceSdf.GetDataByDateCodeSource(RiskkUtility.GetBoBizDate(RiskkUtility.GetDesc("StockCycle", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCode, ""), -1), v_sStockCode, 1)
        If dtDORDAVIOPriceSdf.Rows.Count > 0 Then
            dPrice = dtDORDAVIOPriceSdf(0).Price
        Else
            dPrice = 0
        End If
        Return dPrice
    End Function

    ''' <summary>
    ''' Returns 0 when the stock is not found. Otherwise it converts from the stock's currency to
    ''' the currency from RiskkUtility.GetGlobalCurrency, using a rate date from the stock's cycle
    ''' with offset 0 and the fund's FX source. The transaction mode picks the settlement-day count:
    ''' "BUY" in any letter case gives 1, and every other value gives 2.
    ''' </summary>
    Public Function GetERate(ByVal v_sStockCode As String, ByVal v_TranMode As String, ByVal v_sFundCode As String) As Double Implements IRadarStockService.GetERate
        Dim daDORDAVIOSecuritySdf As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim dtDORDAVIOSecuritySdf As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        daDORDAVIOSecuritySdf.Connection = RiskkCommon.GetConnection()
        dtDORDAVIOSecuritySdf = daDORDAVIOSecuritySdf.GetDataByStockCode(v_sStockCode)
        If dtDORDAVIOSecuritySdf.Rows.Count > 0 Then
            Dim dExchgRate As Double
            Dim strFundCurrency As String = RiskkUtility.GetGlobalCurrency()
            Dim strStockCurrency As String = dtDORDAVIOSecuritySdf(0).StockCurrency
            Dim iSettDays As Integer
            If v_TranMode.ToUpper = "BUY" Then
                iSettDays = 1
            Else
                iSettDays = 2
            End If

            dExchgRate = RiskkUtility.GetExchgRate(RiskkUtility.GetBoBizDate(RiskkUtility.GetDesc("StockCycle", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCode, ""), 0), _
                        strStockCurrency, strFundCurrency, iSettDays, "T", 1, "", "", RiskkUtility.GetFundFxSource(v_sFundCode))

            Return dExchgRate
        Else
            Return 0
        End If
    End Function


    ''' <summary>
    ''' Applies exchange rates across a multi-fund table for the stock, transaction mode and trade
    ''' date.
    ''' </summary>
    Public Function GetExchangeRateMultiFund(v_DT As DataTable, v_sStockCode As String, v_sTranMode As String, v_dtTradeDate As Date) As DataTable Implements IRadarStockService.GetExchangeRateMultiFund
        Return ClassRadarStock.GetExchangeRateMultiFund(v_DT, v_sStockCode, v_sTranMode, v_dtTradeDate)
    End Function

    ''' <summary>
    ''' Applies exchange rates for a single fund in the given fund currency.
    ''' </summary>
    Public Function GetExchangeRateSingleFund(v_DT As DataTable, v_sFundCurrency As String, v_dtTradeDate As Date) As DataTable Implements IRadarStockService.GetExchangeRateSingleFund
        Return ClassRadarStock.GetExchangeRateSingleFund(v_DT, v_sFundCurrency, v_dtTradeDate)
    End Function
    ''' <summary>
    ''' Applies an exchange rate to one stock's row for the given fund currency and trade date.
    ''' </summary>
    Public Function GetExchangeRateSingleRow(v_DT As DataTable, v_sFundCurrency As String, v_sStockCode As String, v_dtTradeDate As Date) As DataTable Implements IRadarStockService.GetExchangeRateSingleRow
        Return ClassRadarStock.GetExchangeRateSingleRow(v_DT, v_sFundCurrency, v_sStockCode, v_dtTradeDate)
    End Function
    ''' <summary>
    ''' Runs the veto check over a multi-fund table. The cross-trade flag here is a Boolean.
    ''' </summary>
    Public Function GetVetoMultiFund(v_DT As DataTable, v_sStockCode As String, v_bCrossTrade As Boolean) As DataTable Implements IRadarStockService.GetVetoMultiFund
        Return ClassRadarStock.GetVetoMultiFund(v_DT, v_sStockCode, v_bCrossTrade)
    End Function

    ''' <summary>
    ''' From this entry point, the third argument to ClassRadarStock.GetCurrentHolding is always
    ''' True.
    ''' </summary>
    Public Function GetCurrentHolding(v_sFundCode As String, v_sStockCode As String) As Double Implements IRadarStockService.GetCurrentHolding
        Return ClassRadarStock.GetCurrentHolding(v_sFundCode, v_sStockCode, True)
    End Function

    ''' <summary>
    ''' Chooses one of four queries. When the trade date equals GetBoBizDate(v_iCycle, 0), the live
    ''' queries run; otherwise the _Hst ones do. Within each pair, cycle 0 uses the plain query and
    ''' any other cycle uses the _Foreign one, so cycle 1 with an earlier date runs
    ''' GetData_Hst_Foreign.
    ''' </summary>
    Public Function GetFoEqtPositionTrn_PRILEDOR_Broker_Date_Cycle(v_sCPCode As String, v_dtTradeDate As Date, v_iCycle As Integer) As DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable Implements IRadarStockService.GetFoEqtPositionTrn_PRILEDOR_Broker_Date_Cycle
        Dim daFoEqtPositionTrn_PRILEDOR As New DsProEqtFoTableAdapters.FoEqtPositionTrn_PRILEDORTableAdapter
        Dim dtFoEqtPositionTrn_PRILEDOR As New DsProEqtFo.FoEqtPositionTrn_PRILEDORDataTable
        daFoEqtPositionTrn_PRILEDOR.Connection = RiskkCommon.GetConnection()
        If v_dtTradeDate = RiskkUtility.GetBoBizDate(v_iCycle, 0) Then
            If v_iCycle = 0 Then
                dtFoEqtPositionTrn_PRILEDOR = daFoEqtPositionTrn_PRILEDOR.GetData(v_iCycle, v_sCPCode, v_dtTradeDate)
            Else
                dtFoEqtPositionTrn_PRILEDOR = daFoEqtPositionTrn_PRILEDOR.GetData_Foreign(v_iCycle, v_sCPCode, v_dtTradeDate)
            End If
        Else
            If v_iCycle = 0 Then
                dtFoEqtPositionTrn_PRILEDOR = daFoEqtPositionTrn_PRILEDOR.GetData_Hst(v_iCycle, v_sCPCode, v_dtTradeDate)
            Else
                dtFoEqtPositionTrn_PRILEDOR = daFoEqtPositionTrn_PRILEDOR.GetData_Hst_Foreign(v_iCycle, v_sCPCode, v_dtTradeDate)
            End If
        End If

        Return dtFoEqtPositionTrn_PRILEDOR
    End Function

    ''' <summary>
    ''' Despite the variable's name, this reads the main FoEqtPositionTrn table, filtered by broker,
    ''' trade date and stock.
    ''' </summary>
    Public Function GetFoEqtPositionTrn_PRILEDOR_Broker_TradeDate_StockCode(v_sCPCode As String, v_dtTradeDate As Date, v_sStockCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrn_PRILEDOR_Broker_TradeDate_StockCode
        Dim daFoEqtPositionTrn_PRILEDOR As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn_PRILEDOR.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn_PRILEDOR.GetDataByPRILEDOR_Broker_TradeDate_Stock(v_sCPCode, v_dtTradeDate, v_sStockCode)
    End Function

    ''' <summary>
    ''' Reads the purchase level for the trade date from RiskkLimitEngine.
    ''' </summary>
    Public Function GetCurrentPurchaseLevel(v_dtTradeDate As Date) As Double Implements IRadarStockService.GetCurrentPurchaseLevel
        Return RiskkLimitEngine.GetCurrentPurchaseLevel(v_dtTradeDate)
    End Function

    ''' <summary>
    ''' Reads the current threshold tier amount from RiskkLimitEngine; no argument is needed.
    ''' </summary>
    Public Function GetCurrentThresholdTierAmt() As Double Implements IRadarStockService.GetCurrentThresholdTierAmt
        Return RiskkLimitEngine.GetCurrentThresholdTierAmt()
    End Function

    ''' <summary>
    ''' Returns the broker position rows matching the start flag.
    ''' </summary>
    Public Function GetFoEqtPositionMst_BrokerByStartFlag(v_bStartFlag As Boolean) As DsProEqtFo.FoEqtPositionMst_BrokerDataTable Implements IRadarStockService.GetFoEqtPositionMst_BrokerByStartFlag
        Dim daFoEqtPositionMst_Broker As New DsProEqtFoTableAdapters.FoEqtPositionMst_BrokerTableAdapter
        daFoEqtPositionMst_Broker.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionMst_Broker.GetDataByStartFlag(v_bStartFlag)
    End Function

    ''' <summary>
    ''' Like the position updates, this skips the adapter entirely when DT is empty.
    ''' </summary>
    Public Sub UpdateEqtPositionMst_Broker(ByVal DT As DsProEqtFo.FoEqtPositionMst_BrokerDataTable) Implements IRadarStockService.UpdateEqtPositionMst_Broker
        If DT.Rows.Count > 0 Then
            Dim daFoEqtPositionMst_Broker As New DsProEqtFoTableAdapters.FoEqtPositionMst_BrokerTableAdapter
            daFoEqtPositionMst_Broker.Connection = RiskkCommon.GetConnection()
            daFoEqtPositionMst_Broker.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' Returns the broker holding view for a stock, narrowed to the caller.
    ''' </summary>
    Public Function GetBrokerViewByStockCode(ByVal v_StockCode As String) As DsProEqtFo.sp_FoEqtHoldingMst_BrokerViewDataTable Implements IRadarStockService.GetBrokerViewByStockCode
        Dim daHoldingMst As New DsProEqtFoTableAdapters.sp_FoEqtHoldingMst_BrokerViewTableAdapter
        daHoldingMst.Connection = RiskkCommon.GetConnection()
        Dim LoginUserID As String = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Return daHoldingMst.GetData(v_StockCode, LoginUserID)
    End Function

    ''' <summary>
    ''' The helper's name adds "Unit"; the arguments pass through in the same order.
    ''' </summary>
    Public Sub AutoPopulate_BrokerHolding(ByVal v_sFundCode As String, v_sStockCode As String, v_dTotalUnit As Double, v_dtTranDate As Date, v_sqEventTrxId As String) Implements IRadarStockService.AutoPopulate_BrokerHolding
        ClassRadarStock.AutoPopulateUnit_BrokerHolding(v_sFundCode, v_sStockCode, v_dTotalUnit, v_dtTranDate, v_sqEventTrxId)
    End Sub

    ''' <summary>
    ''' Builds the fund order view in stages. It fetches rows, converts them into the
    ''' "OrderSingleFund" shape with ConvertTableSerialization, then adds veto, exchange rate and
    ''' price data through ClassRadarStock. The exchange-rate stage uses the fund currency from
    ''' aaDORDAVIOFundSdf and the date GetBoBizDate(0, 0). Each stage receives the previous stage's
    ''' table, and the loop runs last, reading CurrentHolding, Price and ERate from the table those
    ''' stages return.
    ''' </summary>
    Public Function GetRadarStockOrderByFund_View(v_sFundCode As String) As DataTable Implements IRadarStockService.GetRadarStockOrderByFund_View
        Dim dt As New DataTable
        Dim daOrder As New DsProEqtFoTableAdapters.sp_GetRadarStockOrderByFund_ViewTableAdapter
        daOrder.Connection = RiskkCommon.GetConnection()

        dt = RiskkUtility.ConvertTableSerialization("OrderSingleFund", daOrder.GetData(v_sFundCode))
        dt = ClassRadarStock.GetVetoSingleFund(dt, v_sFundCode)
        dt = ClassRadarStock.GetExchangeRateSingleFund(dt, RiskkUtility.GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, ""), RiskkUtility.GetBoBizDate(0, 0))

        dt = ClassRadarStock.GetMultiStockPriceSingleFund(dt)

        ' Threshold is added after the helper calls, so none of them sees this column; every row
        ' sets it to 0 below.
        Dim col As System.Data.DataColumn
        col = New System.Data.DataColumn("Threshold", GetType(Double))
        dt.Columns.Add(col)

        For i = 0 To dt.Rows.Count - 1
            ' CPercent is the position value as a percentage of fund NAV, rounded to 4 places:
            ' CurrentHolding × Price × ERate ÷ NAV × 100. For 1000 units at 2.5 with ERate 1
            ' against NAV 50000, that is 2500 ÷ 50000 × 100 = 5. The ToString values are
            ' multiplied through Visual Basic's string-to-number conversion, and GetNAVByFund is
            ' queried again for each row.
            dt(i)("CPercent") = Math.Round((dt(i)("CurrentHolding").ToString() * (dt(i)("Price").ToString() * dt(i)("ERate").ToString())) / GetNAVByFund(v_sFundCode) * 100, 4)
            ' TPercent starts equal to CPercent.
            dt(i)("TPercent") = dt(i)("CPercent")
            ' TradeDate is the business date for the stock's own cycle from aaDORDAVIOSecuritySdf,
            ' with offset 0.
            dt(i)("TradeDate") = RiskkUtility.GetBoBizDate(RiskkUtility.GetDesc("StockCycle", "aaDORDAVIOSecuritySdf", "qStockCode", dt(i)("qStockCode").ToString(), ""), 0)
            ' SettleDate is RiskkUtility.WorkDay applied to TradeDate, the settlement-day count
            ' for the stock's exchange (found through aaEqtSecurityPdf), and that exchange's
            ' country from aaDORDAVIOExchangeSdf. The result is stored as ToShortDateString text,
            ' which follows the current culture.
            dt(i)("SettleDate") = RiskkUtility.WorkDay(CDate(dt(i)("TradeDate")), RiskkUtility.GetNoOfSettleDays(RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", dt(i)("qStockCode").ToString(), ""), dt(i)("qStockCode").ToString()), RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOExchangeSdf", "qExchgCode", RiskkUtility.GetDesc("Exchange", "aaEqtSecurityPdf", "qEqtLink", dt(i)("qStockCode").ToString(), ""), "")).ToShortDateString

            ' RuleMax starts at zero for every row, alongside the new Threshold column.
            dt(i)("RuleMax") = 0
            dt(i)("Threshold") = 0
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Exposes the same price step that GetRadarStockOrderByFund_View uses internally.
    ''' </summary>
    Public Function GetMultiStockPriceSingleFund(v_DT As DataTable) As DataTable Implements IRadarStockService.GetMultiStockPriceSingleFund
        Return ClassRadarStock.GetMultiStockPriceSingleFund(v_DT)
    End Function

    ''' <summary>
    ''' The user ID and the only-my-alerts flag come from the client here, not from the security
    ''' context.
    ''' </summary>
    Public Function GetPriceAlertView(ByVal v_sFundCode As String, ByVal v_bOnlyShowMyAlert As Boolean, ByVal v_sUserID As String) As DsProEqtFo.sp_GetPriceAlertViewDataTable Implements IRadarStockService.GetPriceAlertView
        Dim ta As New DsProEqtFoTableAdapters.sp_GetPriceAlertViewTableAdapter
        ta.Connection = RiskkCommon.GetConnection()

        Return ta.GetData(v_sFundCode, v_bOnlyShowMyAlert, v_sUserID)
    End Function

    ''' <summary>
    ''' Returns the price alert settings for one user and stock.
    ''' </summary>
    Public Function GetFoEqtPriceAlertSdfByUserByStock(ByVal v_sUserID As String, ByVal v_sStockCode As String) As DsProEqtFo.FoEqtPriceAlertSdfDataTable Implements IRadarStockService.GetFoEqtPriceAlertSdfByUserByStock
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPriceAlertSdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection()

        Return ta.GetDataByUserStockCode(v_sUserID, v_sStockCode)
    End Function
    ''' <summary>
    ''' Returns all of a user's price alert settings.
    ''' </summary>
    Public Function GetFoEqtPriceAlertSdfByUser(ByVal v_sUserID As String) As DsProEqtFo.FoEqtPriceAlertSdfDataTable Implements IRadarStockService.GetFoEqtPriceAlertSdfByUser
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPriceAlertSdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection()

        Return ta.GetDataByUser(v_sUserID)
    End Function
    ''' <summary>
    ''' The audit call runs before Update, while v_DT still holds its pending row changes. A
    ''' successful Update normally accepts those changes and resets the row states.
    ''' </summary>
    Public Sub UpdateFoEqtPriceAlertSdf(ByVal v_DT As DsProEqtFo.FoEqtPriceAlertSdfDataTable) Implements IRadarStockService.UpdateFoEqtPriceAlertSdf
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPriceAlertSdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        ClassAudit.AuditLog(ClassAudit.Category.Wizard, ta, "", v_DT, Nothing)
        ta.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Get Manual Equity Event By Event ID
    ''' </summary>
    Public Function GetManualByEventID(ByVal v_EventID As String) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable Implements IRadarStockService.GetManualByEventID
        ' Each manual-event method builds its own BoEqtEvtDeclareManualTrn adapter from DsProEqtBo
        ' with a fresh connection.
        Dim Adaptor As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter()
        Adaptor.Connection = RiskkCommon.GetConnection()

        Return Adaptor.GetManualByEventID(v_EventID)
    End Function

    ''' <summary>
    ''' Get Manual Equity Event By ExDate
    ''' </summary>
    Public Function GetManualbyExDate(ByVal v_ExDate As Date) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable Implements IRadarStockService.GetManualbyExDate
        Dim Adaptor As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter()
        Adaptor.Connection = RiskkCommon.GetConnection()

        Return Adaptor.GetManualByExDate(v_ExDate)
    End Function

    ''' <summary>
    ''' Get Manual Equity Event By UploadDate
    ''' </summary>
    Public Function GetManualbyUploadDate(ByVal v_UploadDate As Date) As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable Implements IRadarStockService.GetManualbyUploadDate
        Dim Adaptor As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter()
        Adaptor.Connection = RiskkCommon.GetConnection()

        ' Runs the adapter's GetManualByUploadDateAuto query.
        Return Adaptor.GetManualByUploadDateAuto(v_UploadDate)
    End Function

    ''' <summary>
    ''' Update Manual Equity Event
    ''' </summary>
    Public Sub UpdateBoEqtEvtDeclareManualTrn(ByVal v_DT As DsProEqtBo.BoEqtEvtDeclareManualTrnDataTable) Implements IRadarStockService.UpdateBoEqtEvtDeclareManualTrn
        Dim Adaptor As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter()
        Adaptor.Connection = RiskkCommon.GetConnection()
        ' No empty-table check is made; rows with no pending change are skipped by Update.
        Adaptor.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Delete Manaul Equity Events Based on Event ID
    ''' </summary>
    Public Sub DeleteManualEventByEvtID(ByVal v_sEventID As String) Implements IRadarStockService.DeleteManualEventByEvtID
        Dim Adaptor As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter()
        Adaptor.Connection = RiskkCommon.GetConnection()

        ' Deletion is keyed by event ID only.
        Adaptor.DeleteManualEventByEvtID(v_sEventID)
    End Sub

    ''' <summary>
    ''' Clear Outdated Manual Equity Events Based on ExDate
    ''' </summary>
    Public Sub ClearOutdatedManualEvent(ByVal v_ExDate As Date) Implements IRadarStockService.ClearOutdatedManualEvent
        Dim Adaptor As New DsProEqtBoTableAdapters.BoEqtEvtDeclareManualTrnTableAdapter()
        Adaptor.Connection = RiskkCommon.GetConnection()

        ' Which events count as outdated for the given ex-date is decided by the adapter's
        ' ClearOutdatedManualEvent command.
        Adaptor.ClearOutdatedManualEvent(v_ExDate)
    End Sub

    ''' <summary>
    ''' Import Manual Equity Events
    ''' </summary>
    Public Function ImportManualEventDec(ByRef v_ErrMsg As String) As Boolean Implements IRadarStockService.ImportManualEventDec
        ' This is the only method here that creates a ClassRadarStock instance. ImportManualEvent
        ' reports its message through the ByRef v_ErrMsg, and that value goes back to the client
        ' along with the Boolean result.
        Dim objRadarStock As New ClassRadarStock

        Return objRadarStock.ImportManualEvent(v_ErrMsg)
    End Function

    ''' <summary>
    ''' The company setting TranApprovalType chooses the query. A value of "ORDER" runs
    ''' GetDataForTranApproval_Order; any other value, including an empty setting, runs
    ''' GetDataForTranApproval.
    ''' </summary>
    Public Function GetFoEqtPositionTrnForTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnForTranApproval
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        Dim strApprovalType As String
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        strApprovalType = RiskkUtility.GetSetting(MdlGlobalVariable.g_CompanyID, "TranApprovalType")
        If strApprovalType = "ORDER" Then
            Return daFoEqtPositionTrn.GetDataForTranApproval_Order(v_sCAClass, v_dtTradeDate)
        Else
            Return daFoEqtPositionTrn.GetDataForTranApproval(v_sCAClass, v_dtTradeDate)
        End If
    End Function

    ''' <summary>
    ''' "ALL" in any letter case is replaced by the string "%%" before the lookup; any other value
    ''' is passed as given.
    ''' </summary>
    Public Function GetBloombergExport(v_sStockCode As String) As DsProEqtFo.BloombergOrderExportDataTable Implements IRadarStockService.GetBloombergExport
        Dim da As New DsProEqtFoTableAdapters.BloombergOrderExportTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        If v_sStockCode.ToUpper = "ALL" Then
            Return da.GetDataByStockCode("%%")
        Else
            Return da.GetDataByStockCode(v_sStockCode)
        End If

    End Function

    ''' <summary>
    ''' Reads the history table, as the counterpart of GetFoEqtPositionTrnByqStkTrnID.
    ''' </summary>
    Public Function GetFoEqtPositionTrnHstByqStkTrnID(v_sqStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnHstDataTable Implements IRadarStockService.GetFoEqtPositionTrnHstByqStkTrnID
        Dim daFoEqtPositionTrnHst As New DsProEqtFoTableAdapters.FoEqtPositionTrnHstTableAdapter
        daFoEqtPositionTrnHst.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrnHst.GetDataByqStkTrnID(v_sqStkTrnID)
    End Function

    ''' <summary>
    ''' Uses the same reversed argument order as the live-table version: omnibus code first, then
    ''' order group.
    ''' </summary>
    Public Function GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode(v_sOrderGrpID As String, v_sOmnibusFundGrpCode As String) As DsProEqtFo.FoEqtPositionTrnHstDataTable Implements IRadarStockService.GetFoEqtPositionTrnHstByOrdGrpID_OmnibusFundGrpCode
        Dim dtFoEqtPositionTrnHst As New DsProEqtFoTableAdapters.FoEqtPositionTrnHstTableAdapter()
        dtFoEqtPositionTrnHst.Connection = RiskkCommon.GetConnection()
        Return dtFoEqtPositionTrnHst.GetDataByOrderGrpID_OmnibusFundGrpCode(v_sOmnibusFundGrpCode, v_sOrderGrpID)
    End Function

    ''' <summary>
    ''' Writes pending changes to the history table. There is no empty-table check.
    ''' </summary>
    Public Sub UpdateFoEqtPositionTrnHst(ByVal v_DT As DsProEqtFo.FoEqtPositionTrnHstDataTable) Implements IRadarStockService.UpdateFoEqtPositionTrnHst
        Dim daFoEqtPositionTrnHst As New DsProEqtFoTableAdapters.FoEqtPositionTrnHstTableAdapter
        daFoEqtPositionTrnHst.Connection = RiskkCommon.GetConnection()
        daFoEqtPositionTrnHst.Update(v_DT)
    End Sub

    ''' <summary>
    ''' The helper called is GenerateStrateryOrders; its Boolean passes through.
    ''' </summary>
    Public Function GenerateStrategyOrder() As Boolean Implements IRadarStockService.GenerateStrategyOrder
        Return ClassRadarStock.GenerateStrateryOrders()
    End Function

    ''' <summary>
    ''' Passes the strategy list, stock, total units and ratio to ClassRadarStock.
    ''' </summary>
    Public Function GenerateAdhocSellOrder(ByVal v_sStrategyList As String, ByVal v_sStockCode As String, ByVal v_dTotalUnit As Double, v_dRatio As Double) As Boolean Implements IRadarStockService.GenerateAdhocSellOrder
        Return ClassRadarStock.GenerateAdhocSellOrder(v_sStrategyList, v_sStockCode, v_dTotalUnit, v_dRatio)
    End Function

    ''' <summary>
    ''' The table type returned here is the one GenerateAdhocBuyOrder accepts. A client can
    ''' therefore edit this list and send it back.
    ''' </summary>
    Public Function GenFundListWithCashAvailable(ByVal v_sStrategyList As String, ByVal v_sStock As String) As DsProEqtFo.GenFundListWithCashAvailableDataTable Implements IRadarStockService.GenFundListWithCashAvailable
        Return ClassRadarStock.GenFundListWithCashAvailable(v_sStrategyList, v_sStock)
    End Function

    ''' <summary>
    ''' Runs the pool order summary query without any argument.
    ''' </summary>
    Public Function GetPoolOrderSummary() As DsProEqtFo.PoolOrderSummaryDataTable Implements IRadarStockService.GetPoolOrderSummary
        Dim ta As New DsProEqtFoTableAdapters.PoolOrderSummaryTableAdapter
        ta.Connection = RiskkCommon.GetConnection()

        Return ta.GetData
    End Function

    ''' <summary>
    ''' Generates the full withdrawal orders for one fund. CheckExistWithdrawalOrder and
    ''' DeleteWithdrawalOrders work on the same fund key.
    ''' </summary>
    Public Function GenerateFullWithdrawalOrders(ByVal v_sFundCode As String) As Boolean Implements IRadarStockService.GenerateFullWithdrawalOrders
        Return ClassRadarStock.GenerateFullWithdrawalOrders(v_sFundCode)
    End Function

    Public Function GetFundCashAvailable(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double Implements IRadarStockService.GetFundCashAvailable
        Return ClassRadarStock.GetFundCashAvailable(v_sFundCode, v_sStockCode)
    End Function
    ''' <summary>
    ''' The product type is fixed to "EQT".
    ''' </summary>
    Public Function GetMstEqtHoldingByFund(ByVal v_sFundCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarStockService.GetMstEqtHoldingByFund
        Return ClassRadarStock.GetMstHstByFundProduct(v_sFundCode, "EQT")

    End Function
    ''' <summary>
    ''' The partial variant adds a stock code to the fund.
    ''' </summary>
    Public Function GeneratePartialWithdrawalOrders(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean Implements IRadarStockService.GeneratePartialWithdrawalOrders
        Return ClassRadarStock.GeneratePartialWithdrawalOrder(v_sFundCode, v_sStockCode)
    End Function
    ''' <summary>
    ''' The first argument is fixed at 0. The company comes from g_CompanyID and the identity from
    ''' RiskkUtility.GetPrimaryIdentity.
    ''' </summary>
    Public Function GetRebalancingMasterView(ByVal v_sFundCode As String) As DsProEqtFo.RebalancingMasterViewDataTable Implements IRadarStockService.GetRebalancingMasterView
        Dim ta As New DsProEqtFoTableAdapters.RebalancingMasterViewTableAdapter
        ta.Connection = RiskkCommon.GetConnection()

        Return ta.GetDataByFund(0, v_sFundCode, g_CompanyID, RiskkUtility.GetPrimaryIdentity)
    End Function
    ''' <summary>
    ''' Returns True whenever CountStrategyOrder reports any value other than zero. It pairs with
    ''' DeleteStrategyOrders so a client can find and clear existing strategy orders.
    ''' </summary>
    Public Function CheckExistStrategyOrder() As Boolean Implements IRadarStockService.CheckExistStrategyOrder
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        If ta.CountStrategyOrder = 0 Then
            Return False
        Else
            Return True
        End If

    End Function
    Public Sub DeleteStrategyOrders() Implements IRadarStockService.DeleteStrategyOrders
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        ta.DeleteStrategyOrders()
    End Sub

    ''' <summary>
    ''' Runs the same check scoped to one fund, and pairs with DeleteRebalanceOrders.
    ''' </summary>
    Public Function CheckExistRebalanceOrder(ByVal v_sFundCode As String) As Boolean Implements IRadarStockService.CheckExistRebalanceOrder
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        If ta.CountRebalanceOrder(v_sFundCode) = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Sub DeleteRebalanceOrders(ByVal v_sFundCode As String) Implements IRadarStockService.DeleteRebalanceOrders
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        ta.DeleteRebalanceOrders(v_sFundCode)

    End Sub
    ''' <summary>
    ''' The withdrawal counterpart uses the same fund key as DeleteWithdrawalOrders and the
    ''' withdrawal generators.
    ''' </summary>
    Public Function CheckExistWithdrawalOrder(ByVal v_sFundCode As String) As Boolean Implements IRadarStockService.CheckExistWithdrawalOrder
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        If ta.CountWithdrawalOrder(v_sFundCode) = 0 Then
            Return False
        Else
            Return True
        End If

    End Function
    Public Sub DeleteWithdrawalOrders(ByVal v_sFundCode As String) Implements IRadarStockService.DeleteWithdrawalOrders
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        ta.DeleteWithdrawalOrders(v_sFundCode)

    End Sub

    ''' <summary>
    ''' Returns the RTC order list for one stock.
    ''' </summary>
    Public Function GetRTCOrderList(ByVal v_sStockCode As String) As DsProEqtFo.RTCOrderListDataTable Implements IRadarStockService.GetRTCOrderList
        Dim ta As New DsProEqtFoTableAdapters.RTCOrderListTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        Return ta.GetData(v_sStockCode)
    End Function
    ''' <summary>
    ''' The date comes from the fund's own cycle via GetFundCycle, with offset -1.
    ''' </summary>
    Public Function GetPoolRTCFundView(v_sFundCode As String) As DsProEqtFo.PoolRTCFundViewDataTable Implements IRadarStockService.GetPoolRTCFundView
        Dim ta As New DsProEqtFoTableAdapters.PoolRTCFundViewTableAdapter()
        ta.Connection = RiskkCommon.GetConnection()
        Return ta.GetData(RiskkUtility.GetBoBizDate(RiskkUtility.GetFundCycle(v_sFundCode), -1), v_sFundCode)
    End Function
    Public Function GetFundStrategy(ByVal v_sFundCode As String) As String Implements IRadarStockService.GetFundStrategy
        Return RiskkUtility.GetFundStrategy(v_sFundCode)
    End Function
    ''' <summary>
    ''' Sets CommandTimeout to 3600 before the query; ADO.NET command timeouts count seconds, so
    ''' this allows one hour. The company, a fixed 1 and a fixed "A" precede the client's values.
    ''' The sub-pool list and quantities travel as strings.
    ''' </summary>
    Public Function GetPoolFundCashAvailableListing(ByVal v_sFundCode As String, ByVal v_dAlloPct As Double,
                                                    ByVal v_dTotalQuantity As Double, ByVal v_dPrice As Double,
                                                    ByVal v_dTotalExpenses As Double, ByVal v_dExchangeRate As Double,
                                                    ByVal v_dNetProceed As Double, ByVal v_sSubPoolList As String,
                                                    ByVal v_sSubPoolQuantity As String) As DsProEqtFo.PoolFundCashAvailable_ListingDataTable Implements IRadarStockService.GetPoolFundCashAvailableListing
        Dim ta As New DsProEqtFoTableAdapters.PoolFundCashAvailable_ListingTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        ta.CommandTimeout = 3600
        Return ta.GetData(g_CompanyID, v_sFundCode, 1, "A", v_dAlloPct, v_dTotalQuantity, v_dPrice, v_dTotalExpenses, v_dExchangeRate, v_dNetProceed, v_sSubPoolList, v_sSubPoolQuantity)
    End Function

    ''' <summary>
    ''' The sell variant inserts the stock code before the exchange rate. It uses the same timeout
    ''' and the same fixed leading arguments.
    ''' </summary>
    Public Function GetPoolFundCashAvailableListing_Sell(ByVal v_sFundCode As String, ByVal v_dAlloPct As Double, ByVal v_dTotalQuantity As Double, ByVal v_dPrice As Double, ByVal v_dTotalExpenses As Double, v_sStockCode As String, v_dExchangeRate As Double, v_dNetProceed As Double, v_sSubPoolList As String, v_sSubPoolQuantity As String) As DsProEqtFo.PoolFundCashAvailable_Listing_SellDataTable Implements IRadarStockService.GetPoolFundCashAvailableListing_Sell
        Dim ta As New DsProEqtFoTableAdapters.PoolFundCashAvailable_Listing_SellTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        ta.CommandTimeout = 3600
        Return ta.GetData(g_CompanyID, v_sFundCode, 1, "A", v_dAlloPct, v_dTotalQuantity, v_dPrice, v_dTotalExpenses, v_sStockCode, v_dExchangeRate, v_dNetProceed, v_sSubPoolList, v_sSubPoolQuantity)
    End Function

    ''' <summary>
    ''' Returns the RTC holding summary built by ClassRadarStock for the strategy list and fund.
    ''' </summary>
    Public Function GetRTCHoldingSummary(v_sStrategyList As String, v_sFundCode As String) As DsProEqtFo.GetRTCHoldingSummaryDataTable Implements IRadarStockService.GetRTCHoldingSummary
        Return ClassRadarStock.GetRTCHoldingSummary(v_sStrategyList, v_sFundCode)

    End Function

    ''' <summary>
    ''' Takes the fund list from GenFundListWithCashAvailable, plus stock, quantity, ratio and
    ''' price.
    ''' </summary>
    Public Function GenerateAdhocBuyOrder(v_DT As DsProEqtFo.GenFundListWithCashAvailableDataTable, ByVal v_sStockCode As String, ByVal v_dOrderQty As Double, ByVal v_dRatio As Double, ByVal v_dOrderPrice As Double) As Boolean Implements IRadarStockService.GenerateAdhocBuyOrder
        Return ClassRadarStock.GenerateAdHocBuyOrder(v_DT, v_sStockCode, v_dOrderQty, v_dRatio, v_dOrderPrice)
    End Function

    ''' <summary>
    ''' Uses the pool fund's currency from RiskkUtility.GetFundCurrency. The adapter argument order
    ''' is stock, currency, fund.
    ''' </summary>
    Public Function GetPoolRTCCurrentHolding(v_sPoolFundCode As String, v_sStockCode As String) As Double Implements IRadarStockService.GetPoolRTCCurrentHolding
        Dim ta As New DsProEqtFoTableAdapters.GenFundListWithCashAvailableTableAdapter
        ta.Connection = RiskkCommon.GetConnection()
        Return ta.GetTotalRTCHolding(v_sStockCode, RiskkUtility.GetFundCurrency(v_sPoolFundCode), v_sPoolFundCode)
    End Function

    ''' <summary>
    ''' Returns the first row's TotalHolding converted by CDbl, or 0 when no row comes back.
    ''' </summary>
    Public Function GetPoolSellHoldingCheck(v_sFundCode As String, v_sStockCode As String) As Double Implements IRadarStockService.GetPoolSellHoldingCheck
        Dim daHoldingCheck As New DsProEqtFoTableAdapters.sp_GetPoolSellHoldingCheckTotalTableAdapter()
        daHoldingCheck.Connection = RiskkCommon.GetConnection()
        Dim dtHoldingCheck As New DsProEqtFo.sp_GetPoolSellHoldingCheckTotalDataTable

        dtHoldingCheck = daHoldingCheck.GetData(v_sFundCode, v_sStockCode)
        If dtHoldingCheck.Rows.Count > 0 Then
            Return CDbl(dtHoldingCheck(0).TotalHolding)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' The Integer flag and the order/allocation string are passed unchanged.
    ''' </summary>
    Public Function GetPoolFundCashAvailable(v_sPoolFundCode As String, v_iWithFrontOfficeMovement As Integer, v_sOrderAllo As String) As Double Implements IRadarStockService.GetPoolFundCashAvailable
        Return ClassRadarStock.GetPoolFundCashAvailable(v_sPoolFundCode, v_iWithFrontOfficeMovement, v_sOrderAllo)

    End Function

    ''' <summary>
    ''' Returns the Boolean reported by ClassRadarStock.SaveRTCAllocation.
    ''' </summary>
    Public Function SaveRTCAllocation(v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sPoolFundCode As String, v_dExchangeRate As Double) As Boolean Implements IRadarStockService.SaveRTCAllocation
        Return ClassRadarStock.SaveRTCAllocation(v_DT, v_sStockCode, v_sPoolFundCode, v_dExchangeRate)
    End Function
    Public Function GetTotalRTCHolding(v_sStockCode As String, v_sPoolFundCode As String) As Double Implements IRadarStockService.GetTotalRTCHolding
        Return ClassRadarStock.GetTotalRTCHolding(v_sStockCode, v_sPoolFundCode)
    End Function
    ''' <summary>
    ''' Adds a percentage argument to GetTotalRTCHolding's inputs.
    ''' </summary>
    Public Function GetTotalRTCHoldingByPctFloor(v_sStockCode As String, v_sPoolFundCode As String, v_dPct As Double) As Double Implements IRadarStockService.GetTotalRTCHoldingByPctFloor
        Return ClassRadarStock.GetTotalRTCHoldingByPctFloor(v_sStockCode, v_sPoolFundCode, v_dPct)
    End Function
    ''' <summary>
    ''' Returns the Boolean reported by the helper for the stock and transaction code.
    ''' </summary>
    Public Function DeletePoolAllocationByStock_TrnCode(v_sStockCode As String, v_sTrnCode As String) As Boolean Implements IRadarStockService.DeletePoolAllocationByStock_TrnCode
        Return ClassRadarStock.DeletePoolAllocationByStock_TrnCode(v_sStockCode, v_sTrnCode)
    End Function
    Public Function GetFoEqtPositionTrnPoolAllocationList(v_sStockCode As String, v_sTrnCode As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnPoolAllocationList
        Dim ta As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetDataByPoolAllocationList(v_sStockCode, v_sTrnCode)
    End Function
    ''' <summary>
    ''' The multiple-ID string passes as a single argument; how it is split is up to the query.
    ''' </summary>
    Public Function GetFoEqtPositionTrnByMultipleStkTrnID(v_sMultipleStkTrnID As String) As DsProEqtFo.FoEqtPositionTrnDataTable Implements IRadarStockService.GetFoEqtPositionTrnByMultipleStkTrnID
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        Return daFoEqtPositionTrn.GetDataByMultipleStkTrnID(v_sMultipleStkTrnID)
    End Function
    ''' <summary>
    ''' Takes the same ID string as GetFoEqtPositionTrnByMultipleStkTrnID, so a client can read
    ''' those trades and then run this update on the same set.
    ''' </summary>
    Public Sub UpdateAllocatedPoolTradeByMultipleStkTrnID(v_sMultipleStkTrnID As String) Implements IRadarStockService.UpdateAllocatedPoolTradeByMultipleStkTrnID
        Dim daFoEqtPositionTrn As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        daFoEqtPositionTrn.Connection = RiskkCommon.GetConnection()
        daFoEqtPositionTrn.UpdateAllocatedPoolTradeByMultipleStkTrnID(v_sMultipleStkTrnID)
    End Sub
    ''' <summary>
    ''' Returns the pool withdrawal list without any argument.
    ''' </summary>
    Public Function GetFundWithdrawalList() As DsProEqtFo.sp_PoolWithdrawalListDataTable Implements IRadarStockService.GetFundWithdrawalList
        Dim daFundWithdrawalList As New DsProEqtFoTableAdapters.sp_PoolWithdrawalListTableAdapter
        daFundWithdrawalList.Connection = RiskkCommon.GetConnection

        Return daFundWithdrawalList.GetData()
    End Function

    ''' <summary>
    ''' The buy/sell string passes as given.
    ''' </summary>
    Public Function GetSubPoolFundAllocationView(v_sStockCode As String, v_sBuySell As String) As DsProEqtFo.sp_PoolSubPoolAllocationDataTable Implements IRadarStockService.GetSubPoolFundAllocationView
        Dim da As New DsProEqtFoTableAdapters.sp_PoolSubPoolAllocationTableAdapter
        da.Connection = RiskkCommon.GetConnection
        Return da.GetData(v_sStockCode, v_sBuySell)
    End Function

    ''' <summary>
    ''' Uses the same adapter as the view above, but returns a single value.
    ''' </summary>
    Public Function GetSubPoolFundCashAvailableOrHolding(v_sStockCode As String, v_sBuySell As String) As Double Implements IRadarStockService.GetSubPoolFundCashAvailableOrHolding
        Dim da As New DsProEqtFoTableAdapters.sp_PoolSubPoolAllocationTableAdapter
        da.Connection = RiskkCommon.GetConnection
        Return da.GetSubPoolFundCashAvailableOrHolding(v_sStockCode, v_sBuySell)
    End Function
    ''' <summary>
    ''' Deletion goes through the FoEqtPositionTrn adapter. The count below uses the PRILEDOR
    ''' adapter with the same broker and cycle key.
    ''' </summary>
    Public Sub DeleteAllPRILEDORDownloadByBrokerByCycle(v_sCPCode As String, v_iCycle As Integer) Implements IRadarStockService.DeleteAllPRILEDORDownloadByBrokerByCycle
        Dim da As New DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection
        da.DeleteAllPRILEDORDownloadByBroker_Cycle(v_sCPCode, v_iCycle)
    End Sub

    ''' <summary>
    ''' Returns the download trade count for the broker and cycle as an Integer.
    ''' </summary>
    Public Function GetPRILEDORDownloadTradeCountByBrokerByCycle(v_sCPCode As String, v_iCycle As Integer) As Integer Implements IRadarStockService.GetPRILEDORDownloadTradeCountByBrokerByCycle
        Dim da As New DsProEqtFoTableAdapters.FoEqtPositionTrn_PRILEDORTableAdapter
        da.Connection = RiskkCommon.GetConnection
        Return da.GetPRILEDORDownloadTransactionCountByBroker_Cycle(v_sCPCode, v_iCycle)
    End Function

#End Region

End Class
End Namespace
