' Exposes the derivative desk's operations over WCF and keeps no state, since the class declares
' no fields. Each call builds a new helper or typed adapter. Reads and writes work in pairs: a
' client fetches a typed table from a Get method, edits its rows, and sends the same table back to
' the matching Update method. That method's adapter then applies each row's change according to
' its RowState. The only inputs shared across methods are the g_CompanyID global, RiskkUtility's
' business-date lookup, and the caller's WCF identity, which the forward maturity list reads.
Namespace RiskkSvc
''' <summary>
''' WCF service for the derivative desk: structured notes (LNK), currency hedging and orders,
''' forward maturities and valuation codes, generic products, analytics and yield curves. Each
''' operation hands its work to ClassLNK, ClassFWD, ClassGenProduct and ClassValuation or builds its
''' own table adapter on a connection from FendarenCommon.GetConnection.
''' </summary>
Public Class RadarDerivativeService
    Implements IRadarDerivativeService

#Region "Forward"
    ''' <summary>
    ''' Filters LNK front-office positions by trade date and fund code together through
    ''' GetDataByTradeDateNFund. When nothing matches, the result is a typed table with no rows.
    ''' </summary>
    Public Function GetLNKFoList(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String) As DsProDevFo.FoLnkPositionTrnDataTable Implements IRadarDerivativeService.GetLNKFoList
        Dim ta As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        ' The connection is assigned before the query runs, so the adapter works on the connection
        ' FendarenCommon supplies rather than on any default it was generated with. Every adapter
        ' in this class follows that order.
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByTradeDateNFund(v_dtTradeDate, v_sFundCode)
    End Function

    ''' <summary>
    ''' Saves one LNK trade by forwarding all thirty-nine arguments, in declaration order, to
    ''' ClassLNK.SaveLNKFoTrn and returning its Boolean. Nothing is checked or converted here. A new
    ''' field therefore has to be added at the same position in the interface, in this signature and
    ''' in the forwarded call.
    ''' </summary>
    Public Function SaveLNKFoTrn(ByVal v_sTrnID As String, ByVal v_sOrderID As String, ByVal v_sFundCode As String, ByVal v_sBaseCurr As String, ByVal v_sAltCurr As String, ByVal v_sStockCode As String,
                               ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPayDate As Date, ByVal v_iTenor As Integer,
                                ByVal v_dPrincipalAmt As Double, ByVal v_dYield As Double, ByVal v_dWSYield As Double, ByVal v_dSpotRate As Double, ByVal v_dStrikeRate As Double, ByVal v_dSettleAmount As Double,
                                 ByVal v_dWSProfit As Double, ByVal v_dWSSettleValue As Double,
                               ByVal v_sRepresentativeID As String, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sUploaded As String,
                               ByVal v_dCurrentMktYield As Double, ByVal v_sBankAccNo As String, ByVal v_sInstructionID As String, ByVal v_sTreasuryDealer As String, ByVal v_sCurrencyPair As String,
                               ByVal v_sSettCurr As String, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String,
                               ByVal v_sTrnCode As String, ByVal v_dLNPrice As Double, ByVal v_dUnderlyingUnit As Double, ByVal v_dExchgRate As Double) As Boolean Implements IRadarDerivativeService.SaveLNKFoTrn
        ' A new ClassLNK is created for each request, so nothing the helper holds carries over
        ' from one call to the next.
        Dim clsLNK As New ClassLNK
        Return clsLNK.SaveLNKFoTrn(v_sTrnID, v_sOrderID, v_sFundCode, v_sBaseCurr, v_sAltCurr, v_sStockCode, v_dtTradeDate, v_dtValueDate, v_dtExpiryDate, v_dtMaturityDate, v_dtPayDate, v_iTenor,
                                   v_dPrincipalAmt, v_dYield, v_dWSYield, v_dSpotRate, v_dStrikeRate, v_dSettleAmount, v_dWSProfit, v_dWSSettleValue, v_sRepresentativeID, v_sCPCode, v_sRemarks,
                                   v_sUploaded, v_dCurrentMktYield, v_sBankAccNo, v_sInstructionID, v_sTreasuryDealer, v_sCurrencyPair, v_sSettCurr, v_dPriceMultiple, v_sUnderlyingAsset,
                                   v_iExcelBasis, v_sValCode, v_sDerType, v_sTrnCode, v_dLNPrice, v_dUnderlyingUnit, v_dExchgRate)
    End Function

    ''' <summary>
    ''' Looks up rows by LNK transaction ID and returns an empty table when the ID is unknown.
    ''' </summary>
    Public Function GetLNKFoTrnByTrnID(ByVal v_sTrnID As String) As DsProDevFo.FoLnkPositionTrnDataTable Implements IRadarDerivativeService.GetLNKFoTrnByTrnID
        Dim ta As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByLnkTrnID(v_sTrnID)
    End Function

    ''' <summary>
    ''' Writes back a table the client has edited. The typed adapter's Update sends an insert,
    ''' update or delete for each row according to its RowState and leaves unchanged rows alone. The
    ''' table must therefore still carry the row states it had when the client changed it, or
    ''' nothing is written.
    ''' </summary>
    Public Sub UpdateFOLNKTran(ByVal v_DT As DsProDevFo.FoLnkPositionTrnDataTable) Implements IRadarDerivativeService.UpdateFOLNKTran
        Dim ta As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Uses the same table shape as GetLNKFoTrnByTrnID, but filters on the order ID instead of the
    ''' transaction ID.
    ''' </summary>
    Public Function GetLNKFoTrnByOrderID(ByVal v_sOrderID As String) As DsProDevFo.FoLnkPositionTrnDataTable Implements IRadarDerivativeService.GetLNKFoTrnByOrderID
        Dim ta As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByLnkOrderID(v_sOrderID)
    End Function

    ''' <summary>
    ''' The mapping from status code to description lives in ClassLNK. This method only forwards the
    ''' code and returns the helper's string.
    ''' </summary>
    Public Function GetLNKStatusDesc(ByVal v_sStatus As String) As String Implements IRadarDerivativeService.GetLNKStatusDesc
        Dim clsLNK As New ClassLNK
        Return clsLNK.GetLNKStatusDesc(v_sStatus)
    End Function

    ''' <summary>
    ''' Runs the adapter's parameterless GetData query and returns the result to the client in one
    ''' message. Callers that need only one fund or one day can use the filtered methods instead.
    ''' </summary>
    Public Function GetLNKFoTrn() As DsProDevFo.FoLnkPositionTrnDataTable Implements IRadarDerivativeService.GetLNKFoTrn
        Dim ta As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData()
    End Function

    ''' <summary>
    ''' Filters the same LNK position table by fund code only, across all trade dates.
    ''' </summary>
    Public Function GetLNKFoTrnByFund(ByVal v_sFundCode As String) As DsProDevFo.FoLnkPositionTrnDataTable Implements IRadarDerivativeService.GetLNKFoTrnByFund
        Dim ta As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByFundCode(v_sFundCode)
    End Function
#End Region

#Region "Currency"
    ''' <summary>
    ''' LNK transactions of the fund traded on the date, any stock.
    ''' </summary>
    Public Function GetLNKTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable Implements IRadarDerivativeService.GetLNKTrnListing
        ' Passes the stock argument as the wildcard pattern "%%" and fixes the product type to
        ' "LNK". The trade date goes in as both the start and the end of the range, so the result
        ' covers that single day. g_CompanyID scopes the query to the current company.
        Dim ta As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionTrnGetTrnMstExtTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(g_CompanyID, v_sFundCode, "%%", v_dtTradeDate, v_dtTradeDate, "LNK", v_sTrnCode)
    End Function

    ''' <summary>
    ''' Forwards the rows, the replace-maturity flag and both dates unchanged to
    ''' ClassLNK.ReverseLNKEventDT and returns its Boolean. What replacing the maturity date means,
    ''' and when v_dtRevMatDate is used, is decided in the helper.
    ''' </summary>
    Public Function ReverseLNKEvent(ByVal v_DT As DataTable, ByVal v_bReplaceMatDate As Boolean, ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date) As Boolean Implements IRadarDerivativeService.ReverseLNKEvent
        Dim clsLNK As New ClassLNK
        Return clsLNK.ReverseLNKEventDT(v_DT, v_bReplaceMatDate, v_dtRevAccDate, v_dtRevMatDate)
    End Function

    ''' <summary>
    ''' Interest from purchase to maturity (ClassValuation.AccrIntM), rounded to the settlement
    ''' currency.
    ''' </summary>
    Public Function GetAccrInterest(ByVal v_dtPurchaseDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dPar As Double, ByVal v_dRate As Double,
                                 ByVal v_iBasis As Integer, ByVal v_sSettCur As String) As Double Implements IRadarDerivativeService.GetAccrInterest
        Dim clsVal As New ClassValuation
        ' Rounding is applied only after AccrIntM returns, so the interest keeps full Double
        ' precision up to that point. v_iBasis is passed through untouched, which means the
        ' day-count basis it selects is interpreted by ClassValuation.
        Return RiskkUtility.CurrencyRound(clsVal.AccrIntM(v_dtPurchaseDate, v_dtMaturityDate, v_dPar, v_dRate, v_iBasis), v_sSettCur)
    End Function

    ''' <summary>
    ''' Returns the currency hedge summary of one fund from the hedge-data query.
    ''' </summary>
    Public Function GetCurrencyHedgeData(ByVal v_sFundCode As String) As DsProDevFo.spFoFWDGetCurHedgeDataDataTable Implements IRadarDerivativeService.GetCurrencyHedgeData
        Dim ta As New DsProDevFoTableAdapters.spFoFWDGetCurHedgeDataTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode)
    End Function

    ''' <summary>
    ''' Returns the forward master rows for one fund and hedge currency. GetCurHedgeOthMstDrill
    ''' below does the same keyed on asset currency, using a different query and table type.
    ''' </summary>
    Public Function GetCurHedgeFWDMstDrill(ByVal v_sFundCode As String, ByVal v_sHedgeCurrency As String) As DsProDevFo.pGetCurHedgeFWDMstListDataTable Implements IRadarDerivativeService.GetCurHedgeFWDMstDrill
        Dim ta As New DsProDevFoTableAdapters.pGetCurHedgeFWDMstListTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_sHedgeCurrency)
    End Function

    ''' <summary>
    ''' Keyed on the fund and an asset currency, not a hedge currency.
    ''' </summary>
    Public Function GetCurHedgeOthMstDrill(ByVal v_sFundCode As String, ByVal v_sAssetCurrency As String) As DsProDevFo.pGetCurHedgeOthAssetMstListDataTable Implements IRadarDerivativeService.GetCurHedgeOthMstDrill
        Dim ta As New DsProDevFoTableAdapters.pGetCurHedgeOthAssetMstListTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_sAssetCurrency)
    End Function

    ''' <summary>
    ''' Passes the forward rows and both flags unchanged to ClassFWD.SaveFOFWDTrn. How allocation
    ''' and rollover change the saving is decided there.
    ''' </summary>
    Public Function SaveFOFWDTrn(ByVal v_DT As DataTable, ByVal v_bAllocate As Boolean, ByVal v_bRollover As Boolean) As Boolean Implements IRadarDerivativeService.SaveFOFWDTrn
        Dim clsFWD As New ClassFWD
        Return clsFWD.SaveFOFWDTrn(v_DT, v_bAllocate, v_bRollover)
    End Function

    ''' <summary>
    ''' Applies the client's edits to currency orders. The adapter's Update sends each row's change
    ''' by its RowState.
    ''' </summary>
    Public Sub UpdateFoCurOrdTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable) Implements IRadarDerivativeService.UpdateFoCurOrdTrn
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ta.Update(DT)
    End Sub

    ''' <summary>
    ''' Runs the same Update as UpdateFoCurOrdTrn and returns True once Update has returned. A
    ''' database error reaches the caller as an exception, never as False.
    ''' </summary>
    Public Function SaveFoCurrencyOrderTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable) As Boolean Implements IRadarDerivativeService.SaveFoCurrencyOrderTrn
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ta.Update(DT)
        Return True
    End Function

    ''' <summary>
    ''' Filters currency orders by trade date, fund, status and product type.
    ''' GetFoCurOrdTrnByFundNTradeDateForOrder takes the same four values but runs a different
    ''' adapter query.
    ''' </summary>
    Public Function GetFoCurOrdTrnByFundNTradeDate(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable Implements IRadarDerivativeService.GetFoCurOrdTrnByFundNTradeDate
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByFundNTradeDate(v_dtTradeDate, v_sFundCode, v_sStatus, v_sProductType)
    End Function

    ''' <summary>
    ''' Differs from the method above only in the adapter query it runs,
    ''' GetDataByFundNTradeDateForOrder.
    ''' </summary>
    Public Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable Implements IRadarDerivativeService.GetFoCurOrdTrnByFundNTradeDateForOrder
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByFundNTradeDateForOrder(v_dtTradeDate, v_sFundCode, v_sStatus, v_sProductType)
    End Function

    ''' <summary>
    ''' Filters by fund and product type only, with no trade date.
    ''' </summary>
    Public Function GetFoCurOrdTrnByFundUploadedFT(ByVal v_sFundCode As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable Implements IRadarDerivativeService.GetFoCurOrdTrnByFundUploadedFT
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByFundUploadedFT(v_sFundCode, v_sProductType)
    End Function

    ''' <summary>
    ''' Returns the order rows that share one currency group ID.
    ''' </summary>
    Public Function GetCurGrpID(ByVal v_sCurGrpID As String) As DsProDevFo.FoCurOrderTrnDataTable Implements IRadarDerivativeService.GetCurGrpID
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByCurGrpID(v_sCurGrpID)
    End Function

    ''' <summary>
    ''' Returns the order row or rows with the given ID as a typed table.
    ''' </summary>
    Public Function GetFoCurOrdTrnByCurOrdID(ByVal v_ID As String) As DsProDevFo.FoCurOrderTrnDataTable Implements IRadarDerivativeService.GetFoCurOrdTrnByCurOrdID
        Dim ta As New DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByCurOrdID(v_ID)
    End Function
#End Region

#Region "CALDANO Reporting"
    ''' <summary>
    ''' Passes fund, date window and simulation method straight to the fund analytics query. Any
    ''' calculation happens in that query, not here.
    ''' </summary>
    Public Function GetFundAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sSimMethod As String) As dsProRskPa.spFundAnalyticsDataTable Implements IRadarDerivativeService.GetFundAnalyticsData
        Dim ta As New dsProRskPaTableAdapters.spFundAnalyticsTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_dtStartDate, v_dtEndDate, v_sSimMethod)
    End Function

    ''' <summary>
    ''' Returns analytics for one stock held by the fund over the same kind of start-to-end window.
    ''' </summary>
    Public Function GetFundAnalyticsSingleStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsProRskPa.spFundAnalyticsSingleStockDataTable Implements IRadarDerivativeService.GetFundAnalyticsSingleStock
        Dim ta As New dsProRskPaTableAdapters.spFundAnalyticsSingleStockTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_sStockCode, v_dtStartDate, v_dtEndDate)
    End Function

    ''' <summary>
    ''' v_sStockCodeList is a single string, so several codes travel in it in whatever form the
    ''' query expects. Nothing here splits or validates it.
    ''' </summary>
    Public Function GetSimDailyStockRtn(ByVal v_sStockCodeList As String) As dsProRskPa.pGetSimDailyStockRtnDataTable Implements IRadarDerivativeService.GetSimDailyStockRtn
        Dim ta As New dsProRskPaTableAdapters.pGetSimDailyStockRtnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sStockCodeList)
    End Function

    ''' <summary>
    ''' Returns the fund's TWRR rows as of the value date.
    ''' </summary>
    Public Function GetFundTWRR(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date) As dsProRskPa.sp_GetFundTWRRDataTable Implements IRadarDerivativeService.GetFundTWRR
        Dim ta As New dsProRskPaTableAdapters.sp_GetFundTWRRTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_dtValueDate)
    End Function

    ''' <summary>
    ''' Passes v_dTargetPerc and v_iTop to the deep-mining query unchanged, so any limiting or
    ''' selection by them happens in the query.
    ''' </summary>
    Public Function RunDeepMining(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_sProductType As String, ByVal v_dTargetPerc As Double, ByVal v_iTop As Integer) As dsProRskPa.spFADeepMiningDataTable Implements IRadarDerivativeService.RunDeepMining
        Dim ta As New dsProRskPaTableAdapters.spFADeepMiningTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_dtValueDate, v_sProductType, v_dTargetPerc, v_iTop)
    End Function

    ''' <summary>
    ''' Returns bond analytics for the fund over the date window, measured against the given
    ''' benchmark code.
    ''' </summary>
    Public Function GetBondAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.spBondAnalyticsDataTable Implements IRadarDerivativeService.GetBondAnalyticsData
        Dim ta As New dsProRskPaTableAdapters.spBondAnalyticsTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_dtStartDate, v_dtEndDate, v_sBenchmarkCode)
    End Function

    ''' <summary>
    ''' Besides fund, bond, date window and benchmark, the caller supplies v_dUFV, v_dBndPrice and
    ''' v_dYTM. The query therefore works from those client values instead of reading them here.
    ''' </summary>
    Public Function GetBondAnalyticsSingleBond(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String, ByVal v_dUFV As Double, ByVal v_dBndPrice As Double, ByVal v_dYTM As Double) As dsProRskPa.spBondAnalyticsSingleBondDataTable Implements IRadarDerivativeService.GetBondAnalyticsSingleBond
        Dim ta As New dsProRskPaTableAdapters.spBondAnalyticsSingleBondTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_sStockCode, v_dtStartDate, v_dtEndDate, v_sBenchmarkCode, v_dUFV, v_dBndPrice, v_dYTM)
    End Function

    ''' <summary>
    ''' Returns analytic data rows selected by analytics ID and analytic type together.
    ''' </summary>
    Public Function GetaAnalyticDataByAnalyticIDNType(ByVal v_sAnalyticsID As String, ByVal v_AnalyticType As String) As dsProRskPa.aaDORDAVIOAnalyticDataSdfDataTable Implements IRadarDerivativeService.GetaAnalyticDataByAnalyticIDNType
        Dim ta As New dsProRskPaTableAdapters.aaDORDAVIOAnalyticDataSdfTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByAnalyticIDNType(v_sAnalyticsID, v_AnalyticType)
    End Function

    ''' <summary>
    ''' Returns the yield curve of one benchmark between the two dates. GetSelectedYCurve below
    ''' reads the history table for the same kind of range.
    ''' </summary>
    Public Function GetYieldCurveByDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.pGetYieldCurveByDateDataTable Implements IRadarDerivativeService.GetYieldCurveByDate
        Dim ta As New dsProRskPaTableAdapters.pGetYieldCurveByDateTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_dtStartDate, v_dtEndDate, v_sBenchmarkCode)
    End Function

    ''' <summary>
    ''' Passes the duration and its tolerance to the query together with the fund, bond and value
    ''' date. v_iTop is the last argument.
    ''' </summary>
    Public Function RunBADeepMining(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtValueDate As Date, ByVal v_dDuration As Double, ByVal v_dDurTolerance As Double, ByVal v_iTop As Integer) As dsProRskPa.spBADeepMiningDataTable Implements IRadarDerivativeService.RunBADeepMining
        Dim ta As New dsProRskPaTableAdapters.spBADeepMiningTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_sStockCode, v_dtValueDate, v_dDuration, v_dDurTolerance, v_iTop)
    End Function
#End Region

#Region "CALDANODev"
    ''' <summary>
    ''' Returns the fund view as of v_dtHistoryDate. GetFoDEVMstFundView below reads the
    ''' front-office view for the same fund group with no date.
    ''' </summary>
    Public Function GetDEVMstFundView(ByVal v_strFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProDevFo.sp_GetDevMstFundViewDataTable Implements IRadarDerivativeService.GetDEVMstFundView
        Dim ta As New DsProDevFoTableAdapters.sp_GetDevMstFundViewTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDEVDataByFundView(v_strFundGrpCode, v_dtHistoryDate)
    End Function

    ''' <summary>
    ''' Takes only the fund group code and returns the front-office view table.
    ''' </summary>
    Public Function GetFoDEVMstFundView(ByVal v_strFundGrpCode As String) As DsProDevFo.FoDevMstFundViewDataTable Implements IRadarDerivativeService.GetFoDEVMstFundView
        Dim ta As New DsProDevFoTableAdapters.FoDevMstFundViewTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetFoDEVDatabyFundView(v_strFundGrpCode)
    End Function
#End Region

#Region "FWD Maturity"
    ''' <summary>
    ''' Forwards maturing on the cycle's business date.
    ''' </summary>
    Public Function GetCurFWDMaturityList(ByVal v_iCycle As Integer, ByVal v_sFundCode As String) As DsProDevFo.pGetCurFWDMaturityListDataTable Implements IRadarDerivativeService.GetCurFWDMaturityList
        ' The maturity date is the business date GetBoBizDate returns for the cycle with offset 0.
        ' The cycle, fund, g_CompanyID and the caller's WCF identity name are also passed to the
        ' query. ServiceSecurityContext.Current is Nothing when the call carries no security
        ' context, so this method needs a binding that authenticates the caller.
        Dim ta As New DsProDevFoTableAdapters.pGetCurFWDMaturityListTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(RiskkUtility.GetBoBizDate(v_iCycle, 0), v_iCycle, v_sFundCode, g_CompanyID, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Function

    ''' <summary>
    ''' Forwards the rows holding maturity amounts to ClassFWD.UpdFWDMaturityAmt and returns its
    ''' Boolean.
    ''' </summary>
    Public Function UpdFWDMaturityAmt(ByVal v_DT As DataTable) As Boolean Implements IRadarDerivativeService.UpdFWDMaturityAmt
        Dim clsFWD As New ClassFWD
        Return clsFWD.UpdFWDMaturityAmt(v_DT)
    End Function
#End Region

#Region "FWD ValCode"
    ''' <summary>
    ''' Returns forward transactions with their valuation codes for one fund, stock and trade date.
    ''' </summary>
    Public Function GetFWDTrnListValCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As DsProDevBo.pGetFWDTrnValCodeDataTable Implements IRadarDerivativeService.GetFWDTrnListValCode
        Dim ta As New DsProDevBoTableAdapters.pGetFWDTrnValCodeTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetData(v_sFundCode, v_sStockCode, v_dtTradeDate)
    End Function

    ''' <summary>
    ''' r_sMsg is ByRef, so the message ClassFWD sets travels back to the client along with the
    ''' Boolean.
    ''' </summary>
    Public Function UpdateFWDValCode(ByVal v_DT As DataTable, ByRef r_sMsg As String) As Boolean Implements IRadarDerivativeService.UpdateFWDValCode
        Dim clsFWD As New ClassFWD
        Return clsFWD.UpdateFWDValCode(v_DT, r_sMsg)
    End Function
#End Region

#Region "Yield Curve"
    ''' <summary>
    ''' Reads the history points of one benchmark between v_dtStart and v_dtEnd. The table is the
    ''' shape UpdateaaDORDAVIOYieldCurveHst expects back after the client edits it.
    ''' </summary>
    Public Function GetSelectedYCurve(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qBenchmarkCode As String) As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable Implements IRadarDerivativeService.GetSelectedYCurve
        Dim ta As New dsProRskPaTableAdapters.aaDORDAVIOYieldCurveHstTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByDateRangeNBenchmark(v_dtStart, v_dtEnd, v_qBenchmarkCode)
    End Function

    ''' <summary>
    ''' Sends added, changed and deleted history rows to the database by RowState.
    ''' </summary>
    Public Sub UpdateaaDORDAVIOYieldCurveHst(ByVal v_DT As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable) Implements IRadarDerivativeService.UpdateaaDORDAVIOYieldCurveHst
        Dim ta As New dsProRskPaTableAdapters.aaDORDAVIOYieldCurveHstTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ta.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Deletes by valuation date, benchmark and tenor together, so only points matching all three
    ''' are removed. v_dtTenor is a Double.
    ''' </summary>
    Public Sub DeleteYCurve(ByVal v_dtValdate As Date, ByVal v_qBenchmarkCode As String, ByVal v_dtTenor As Double) Implements IRadarDerivativeService.DeleteYCurve
        Dim ta As New dsProRskPaTableAdapters.aaDORDAVIOYieldCurveHstTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ta.DeleteByValDateNBenchmarkNTenor(v_dtValdate, v_qBenchmarkCode, v_dtTenor)
    End Sub

    ''' <summary>
    ''' Forwards all twenty-eight arguments in order to ClassGenProduct.GENEvent. r_sMessage is
    ''' ByRef, so whatever text the helper sets returns to the client.
    ''' </summary>
    Public Sub GENEvent(ByVal v_DT As DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_sDerType As String, ByVal v_dtTradeDate As Date,
                       ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sRiskCPCode As String,
                       ByVal v_sTradeCPCode As String, ByVal v_sSettCur As String, ByVal v_sAssetAccType As String, ByVal v_sParcelAve As String, ByVal v_sValMethod As String, ByVal v_sInvType As String,
                       ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_iBasis As Integer, ByVal v_dIntRate As Double, ByVal v_iFreq As Integer, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date,
                       ByVal v_dt1stPmtDate As Date, ByVal v_iPmtMethod As Integer, ByVal v_sRemarks As String, ByRef r_sMessage As String) Implements IRadarDerivativeService.GENEvent
        Dim clsGEN As New ClassGenProduct
        clsGEN.GENEvent(v_DT, v_sParcelID, v_sTrnCode, v_sStockCode, v_sDerType, v_dtTradeDate, v_dtAccDate, v_dtSettleDate, v_dtMaturityDate, v_dtPurchaseDate, v_sRiskCPCode,
                        v_sTradeCPCode, v_sSettCur, v_sAssetAccType, v_sParcelAve, v_sValMethod, v_sInvType, v_dPrice, v_dYield, v_iBasis, v_dIntRate, v_iFreq, v_dtLCD, v_dtNCD,
                        v_dt1stPmtDate, v_iPmtMethod, v_sRemarks, r_sMessage)
    End Sub

    ''' <summary>
    ''' Returns current GEN holdings of one fund and stock, scoped by g_CompanyID.
    ''' </summary>
    Public Function LoadGENHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable Implements IRadarDerivativeService.LoadGENHoldingbyFundNStock
        Dim ta As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByFundNStock(g_CompanyID, v_sFundCode, v_sStockCode)
    End Function

    ''' <summary>
    ''' r_DT is ByRef, so changes ClassGenProduct makes to the table, or a table it substitutes,
    ''' come back to the client.
    ''' </summary>
    Public Sub AssignGENLimit(ByRef r_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String) Implements IRadarDerivativeService.AssignGENLimit
        Dim clsGEN As New ClassGenProduct
        clsGEN.AssignGENLimit(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtAccDate, v_sAction)
    End Sub

    ''' <summary>
    ''' Reverses the GEN events in the given rows as of v_dtRevDate and returns the helper's
    ''' Boolean.
    ''' </summary>
    Public Function ReverseGENEvent(ByVal v_DT As DataTable, ByVal v_dtRevDate As Date) As Boolean Implements IRadarDerivativeService.ReverseGENEvent
        Dim clsGEN As New ClassGenProduct
        Return clsGEN.ReverseGENEventDT(v_DT, v_dtRevDate)
    End Function

    ''' <summary>
    ''' Generic-product (GEN) transactions of the fund and stock traded on the date.
    ''' </summary>
    Public Function GetGENTrnListing(ByVal v_sFundCode As String, ByVal v_sStockcode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarDerivativeService.GetGENTrnListing
        ' Fixes the product filter to "GEN". The adapter takes the trade date first, then the fund
        ' and the stock.
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Return ta.GetDataByTradeDate(v_dtTradeDate, v_sFundCode, v_sStockcode, "GEN")
    End Function
#End Region

End Class
End Namespace
