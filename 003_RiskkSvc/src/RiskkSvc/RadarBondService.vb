' Exposes bond pricing, trade processing and bond data access as a service that implements
' IRadarBondService, with no instance state of its own. Valuation calls go to a new
' ClassValuation, trade events go to ClassBond, and holding, limit and trade-entry tables go to
' ClassRadarBond. Reads and writes use typed table adapters, and each adapter is bound to
' RiskkCommon.GetConnection() before use. Many queries are scoped by the module-level g_CompanyID
' or by the WCF caller's identity name. The holding loaders first copy typed results into plain
' DataTables through RiskkUtility.ConvertTableSerialization, and only then does ClassRadarBond add
' limit data to them.
Imports System.ServiceModel

Namespace RiskkSvc
Public Class RadarBondService
    Implements IRadarBondService

    ''' <summary>
    ''' Passes the valuation inputs unchanged to a new ClassValuation.GetBndPrice and returns its
    ''' price, so the frequency, basis, coupon and yield conventions are whatever GetBndPrice
    ''' applies.
    ''' </summary>
    Public Function GetBondPrice(v_dtValuedate As Date, v_dtMaturityDate As Date, v_iFreq As Integer, v_iBasis As Integer, v_dCouponR As Double, v_dY As Double, v_bLCDNCDHol As Boolean, v_dtPurchDate As Date) As Double Implements IRadarBondService.GetBondPrice
        Dim oclassValuation As New ClassValuation
        Dim dPrice As Double = oclassValuation.GetBndPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
        Return dPrice
    End Function
    ''' <summary>
    ''' Short-term price comes from ClassValuation.GetPriceDisc, which takes no frequency or coupon,
    ''' only the two dates, the day-count basis and the yield.
    ''' </summary>
    Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements IRadarBondService.GetShortTermBndPrice
        Dim oclassValuation As New ClassValuation
        Dim dPrice As Double = oclassValuation.GetPriceDisc(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
        Return dPrice
    End Function
    ''' <summary>
    ''' Returns the front-office bond position rows for one fund code, read through a new adapter on
    ''' the shared connection.
    ''' </summary>
    Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As dsProBndFo.FoBndPositionTrnDataTable Implements IRadarBondService.GetBNDByFundCode
        Dim objDT As New dsProBndFo.FoBndPositionTrnDataTable
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByFundCode(v_strFundCode)
        Return objDT
    End Function
    ''' <summary>
    ''' Rounding is done by a database procedure, not in code: the adapter runs it with the amount
    ''' and the first result row's RoundBnd is returned.
    ''' </summary>
    Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements IRadarBondService.GetRoundBond
        Dim objDA As New dsProBndFoTableAdapters.sp_RoundBndTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        Dim objDT As New dsProBndFo.sp_RoundBndDataTable
        ' At least one result row is expected here, because if the procedure returns no rows the
        ' (0) index throws instead of returning a value.
        Dim dAmount As Double = objDA.GetData(v_dAmount)(0).RoundBnd
        Return dAmount
    End Function
    ''' <summary>
    ''' The inverse of GetBondPrice: it solves for a yield from a price through
    ''' ClassValuation.GetBndYield. Unlike the price call, it takes no purchase date.
    ''' </summary>
    Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements IRadarBondService.GetBondYield
        Dim oclassValuation As New ClassValuation
        Dim dWAvgYTM As Double = oclassValuation.GetBndYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
        Return dWAvgYTM
    End Function
    ''' <summary>
    ''' Discount-style yield for short-term paper, the counterpart of GetShortTermBndPrice, computed
    ''' by ClassValuation.GetDisc from the price.
    ''' </summary>
    Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements IRadarBondService.GetShortTermBndYield
        Dim oclassVal As New ClassValuation
        Dim dYield As Double = 0

        ' The zero assigned above is always overwritten here, so the caller only ever sees
        ' GetDisc's result.
        dYield = oclassVal.GetDisc(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
        Return dYield
    End Function
    ''' <summary>
    ''' Reads the NAV/TWRR history rows for one value date through the back-office general dataset
    ''' adapter.
    ''' </summary>
    Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable Implements IRadarBondService.GetNAVbyValueDate
        Dim objDT As DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByValueDate(v_dtValueDate)
        Return objDT
    End Function

    ''' <summary>
    ''' Accrued interest is delegated to ClassValuation.AccrInt with the same argument order. v_dE
    ''' and v_da are ByRef here and are forwarded to AccrInt; values AccrInt assigns reach this
    ''' method's caller only if AccrInt also takes them by reference.
    ''' </summary>
    Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date,
                                       ByVal v_dtLCD As Date,
                                       ByVal v_dtNCD As Date,
                                       ByVal v_dCouponR As Double,
                                       ByVal v_iFreq As Integer,
                                       ByVal v_iBasis As Integer,
                                       ByRef v_dE As Double,
                                       ByRef v_da As Double,
                                       ByVal v_dtMatDate As Date,
                                       ByVal v_dtPurchDate As Date,
                                       ByVal v_dtIssueDate As Date) As Double Implements IRadarBondService.GetBndAccrInterest
        Dim oclassval As New ClassValuation
        Dim dAccInt As Double = 0

        dAccInt = oclassval.AccrInt(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
        Return dAccInt
    End Function

    ''' <summary>
    ''' Service entry point for a bond trade event. It forwards every argument to ClassBond.BondEVT
    ''' and adds three trailing arguments of its own.
    ''' </summary>
    Public Sub BondEVT(ByVal v_sMasterID As String,
                       ByVal v_sSettGroupID As String,
                       ByVal v_sFundcode As String,
                       ByVal v_sStockCode As String,
                       ByVal v_dtTradeDate As Date,
                       ByVal v_sTrnCode As String,
                       ByVal v_sTrnID As String,
                       ByVal v_dFaceValue As Double,
                       ByVal v_dCost As Double,
                       ByVal v_dTranPrice As Double,
                       ByVal v_dPurchYTM As Double,
                       ByVal v_dGrossProceed As Double,
                       ByVal v_dNetProceed As Double,
                       ByVal v_dAccInt As Double,
                       ByVal v_dtPurchaseDt As Date,
                       ByVal v_dtValueDt As Date,
                       ByVal v_dtAccDate As Date,
                       ByVal v_sSettCurrency As String,
                       ByVal v_sParcelID As String,
                       ByVal v_dCustodianFee As Double,
                       ByVal v_sCustodianCode As String,
                       ByVal v_iTranMethod As Integer,
                       ByVal v_dtDealerKeyInDate As Date,
                       ByVal v_sDealerKeyInBy As String,
                       ByVal v_iCrossTrade As Integer,
                       ByVal v_sCounterParty As String,
                       ByVal v_sRemarks As String,
                       ByVal v_dtLCD As Date,
                       ByVal v_dtNCD As Date,
                       ByVal v_dExchgRate As Double,
                       ByVal v_dWSPrice As Double,
                       ByVal v_WSYield As Double,
                       ByVal v_dWSProfit As Double,
                       ByVal v_dWSSettledValue As Double,
                       ByVal v_dOtherFees As Double,
                       ByVal v_sInvtType As String) Implements IRadarBondService.BondEVT
        ' A new ClassBond per call, so no bond state is carried between service calls.
        Dim objClassBnd As New ClassBond
        ' These three locals fill BondEVT's last parameters: an empty realized gain/loss code,
        ' IsProceedFixed set to True, and an empty error message. Nothing reads them afterwards,
        ' so whatever BondEVT writes into them, including an error text, is not passed back to the
        ' caller.
        Dim v_sRealizedGL As String = ""
        Dim v_bIsProceedFixed As Boolean = True
        Dim v_sErrMsg As String = ""

        objClassBnd.BondEVT(v_sMasterID, v_sSettGroupID, v_sFundcode, v_sStockCode, v_dtTradeDate, v_sTrnCode, v_sTrnID, v_dFaceValue, v_dCost, v_dTranPrice, v_dPurchYTM, v_dGrossProceed, v_dNetProceed, v_dAccInt, v_dtPurchaseDt, v_dtValueDt, v_dtAccDate, v_sSettCurrency, v_sParcelID, v_dCustodianFee, v_sCustodianCode, v_iTranMethod, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_iCrossTrade, v_sCounterParty, v_sRemarks, v_dtLCD, v_dtNCD, v_dExchgRate, v_dWSPrice, v_WSYield, v_dWSProfit, v_dWSSettledValue, v_dOtherFees, v_sInvtType, v_sRealizedGL, v_bIsProceedFixed, v_sErrMsg)

    End Sub

    ''' <summary>
    ''' The adapter query takes its arguments in a different order from this signature: company,
    ''' fund, stock, transaction code, accounting date, then product type last. Keep this mapping if
    ''' either side changes.
    ''' </summary>
    Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtAccdate As DateTime) As DsProGenBo.pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable Implements IRadarBondService.GetTrnbyFundStockTradeDTProdType
        Dim objDA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDTableAdapter
        Dim objDT As New DsProGenBo.pvBoDORDAVIOPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        Return objDA.GetDataByFundStockTradeDTProdTypeTrnModeParcel(g_CompanyID, v_sFund, v_sStock, v_sTrnCode, v_dtAccdate, v_sProdType)
    End Function
    ''' <summary>
    ''' Looks up position transactions for one master buy ID on an accounting date, limited to the
    ''' current g_CompanyID.
    ''' </summary>
    Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarBondService.GetTrnbyMstBuyIDAccDate
        Dim objDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByMstbuyIDAccDate(g_CompanyID, v_sMstBuyID, v_dtAccDate)
        Return objDT
    End Function

    ''' <summary>
    ''' v_case picks one of three reverse-repo bond queries. Any other value returns Nothing rather
    ''' than an empty table, so callers must check for Nothing.
    ''' </summary>
    Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable Implements IRadarBondService.GetReverseRepoBndbyFundCode
        Dim objDT As New DsProBndBo.ReverseRepoBondDataDataTable
        Dim objDA As New DsProBndBoTableAdapters.ReverseRepoBondDataTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()


        Select Case v_case
            Case 1
                ' Case 1 passes the maturity date before the placement date. Cases 2 and 3 pass
                ' placement first. The order matches each adapter method's own parameter list.
                objDT = objDA.GetReverseRepoBndInCase1(v_qFundCode, v_MaturityDate, v_PlacementDate)
                Return objDT
            Case 2
                objDT = objDA.GetReverseRepoBackDatedBndInCase2(v_qFundCode, v_PlacementDate, v_MaturityDate)
                Return objDT
            Case 3
                objDT = objDA.GetReverseRepoBackDatedBndInCase3(v_qFundCode, v_PlacementDate, v_MaturityDate)
                Return objDT
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Reverse-repo RD listing for a placement date, fund and transaction code. The REdata method
    ''' below has the same shape but uses the RE listing adapter.
    ''' </summary>
    Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable Implements IRadarBondService.GetReverseRepoRDdata
        Dim objDT As New DsProBndBo.ReverseRepoRDListingDataDataTable
        Dim objDA As New DsProBndBoTableAdapters.ReverseRepoRDListingDataTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetReverseRepoRDdata(v_PlacementDate, v_qFundCode, v_qTrnCode)

        Return objDT
    End Function

    Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable Implements IRadarBondService.GetReverseRepoREdata
        Dim objDT As New DsProBndBo.ReverseRepoREListingDataDataTable
        Dim objDA As New DsProBndBoTableAdapters.ReverseRepoREListingDataTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetReverseRepoREdata(v_PlacementDate, v_qFundCode, v_qTrnCode)

        Return objDT
    End Function

    ''' <summary>
    ''' Fund-level bond master view as of a history date and product type. The caller's
    ''' authenticated identity name is added as a fourth argument, so the procedure receives the
    ''' user along with the filters.
    ''' </summary>
    Public Function GetBondMstFundView(ByVal v_qFundCode As String,
                                       ByVal v_HistoryDate As Date,
                                       ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable Implements IRadarBondService.GetBondMstFundView
        Dim objDT As New DsProBndBo.sp_GetBndMstFundViewDataTable
        Dim objDA As New DsProBndBoTableAdapters.sp_GetBndMstFundViewTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        ' ServiceSecurityContext.Current is only set when the call arrives through WCF with
        ' security enabled. Calling this method outside such a context would fail on the property
        ' chain.
        objDT = objDA.GetBndMstFundView(v_qFundCode, v_HistoryDate, v_qProductType, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Return objDT
    End Function

    ''' <summary>
    ''' Stock-level counterpart of GetBondMstFundView, with the same identity argument in last
    ''' position.
    ''' </summary>
    Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable Implements IRadarBondService.GetBondMstStockView
        Dim objDA As New DsProBndBoTableAdapters.sp_GetBndMstStockViewTableAdapter
        Dim objDT As New DsProBndBo.sp_GetBndMstStockViewDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetBndMstStockView(v_qStockCode, v_HistoryDate, v_qProductType, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Return objDT
    End Function

    ''' <summary>
    ''' Front-office fund view. The identity name comes before the fund code here, unlike the stock
    ''' view below where the stock code comes first.
    ''' </summary>
    Public Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable Implements IRadarBondService.GetFoBondFundView
        Dim objDA As New dsProBndFoTableAdapters.FoBndFundViewTableAdapter
        Dim objDT As New dsProBndFo.FoBndFundViewDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetFoBndFundViewbyFundCode(ServiceSecurityContext.Current.PrimaryIdentity.Name, v_qFundCode)
        Return objDT
    End Function

    ''' <summary>
    ''' Front-office stock view. The stock code comes first and the caller identity second.
    ''' </summary>
    Public Function GetFoBondStockView(v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable Implements IRadarBondService.GetFoBondStockView
        Dim objDA As New dsProBndFoTableAdapters.FoBndStockViewTableAdapter
        Dim objDT As New dsProBndFo.FoBndStockViewDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetFoBndStockViewbyStockCode(v_qStockCode, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Return objDT
    End Function
    ''' <summary>
    ''' Saves a client-edited position table. The adapter's Update applies inserts, updates and
    ''' deletes according to each row's RowState, so the table must keep its row states intact
    ''' across the service boundary. Rows marked Unchanged are not written.
    ''' </summary>
    Public Sub UpdateFoBndTransaction(DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable) Implements IRadarBondService.UpdateFoBndTransaction
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDA.Update(DTFoBNDTRn)
    End Sub
    ''' <summary>
    ''' Same RowState-driven save pattern, applied to front-office instruction transactions.
    ''' </summary>
    Public Sub UpdateInstructionDT(DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable) Implements IRadarBondService.UpdateInstructionDT
        Dim objDA As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDA.Update(DTInst)
    End Sub
    ''' <summary>
    ''' Same save pattern for breach approval rows. The dataset and adapter type names begin with an
    ''' underscore and are used exactly as generated.
    ''' </summary>
    Public Sub UpdateBreachAppDT(DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable) Implements IRadarBondService.UpdateBreachAppDT
        Dim objDA As New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDA.Update(DTApp)
    End Sub
    ''' <summary>
    ''' Saves breach detail rows. Callers that save both approval and detail rows do it in two
    ''' separate calls, each with its own adapter.
    ''' </summary>
    Public Sub UpdateBreachAppDetDT(DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable) Implements IRadarBondService.UpdateBreachAppDetDT
        Dim objDA As New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDA.Update(DTAppDet)
    End Sub
    ''' <summary>
    ''' Returns front-office bond transactions linked to a single breach ID.
    ''' </summary>
    Public Function GetFoBndTranByBreachID(v_strBreachID As String) As dsProBndFo.FoBndPositionTrnDataTable Implements IRadarBondService.GetFoBndTranByBreachID
        Dim objDT As New dsProBndFo.FoBndPositionTrnDataTable
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByBreachID(v_strBreachID)
        Return objDT
    End Function

    ''' <summary>
    ''' Despite its name, this method takes only a trade date and runs the adapter's
    ''' GetBreachDataByTradeDate query.
    ''' </summary>
    Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable Implements IRadarBondService.GetFoBndTranbyTradeDate_Uploadedflag
        Dim objDT As New dsProBndFo.FoBndPositionTrnDataTable
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter

        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetBreachDataByTradeDate(v_dtTradeDate)

        Return objDT
    End Function

    ''' <summary>
    ''' Loads current bond holdings for a stock, copies them into a plain DataTable named
    ''' "BondHoldingwithLimit", and lets ClassRadarBond add limit data to that copy in mode "S".
    ''' </summary>
    Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As DataTable Implements IRadarBondService.LoadBondHoldingbyStock
        Dim objDA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockTableAdapter
        Dim objDT As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        ' CShort narrows v_iBackDate to a 16-bit value. Any value outside -32768..32767, for
        ' example 40000, throws an OverflowException before the query runs.
        objDT = objDA.GetCurrenctBndHoldingbyStock(v_dtAccDate, v_sStockCode, g_CompanyID, CShort(v_iBackDate), ServiceSecurityContext.Current.PrimaryIdentity.Name)

        Dim dt As New DataTable
        ' The typed result is replaced by an untyped copy, so BondDataTablewithLimit can modify
        ' the schema and rows of the returned table without being bound by the typed dataset.
        dt = RiskkUtility.ConvertTableSerialization("BondHoldingwithLimit", objDT)

        Dim oRadar As New ClassRadarBond
        ' dt is modified in place by BondDataTablewithLimit, and the modified table is what gets
        ' returned.
        oRadar.BondDataTablewithLimit(dt, v_sStockCode, "S", v_iRange, v_dtAccDate, v_sAction)
        Return dt
    End Function

    ''' <summary>
    ''' Same flow as LoadBondHoldingbyStock, but the query is filtered by fund as well. It passes no
    ''' company ID and no back-date, and the identity name is the third argument.
    ''' </summary>
    Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As DataTable Implements IRadarBondService.LoadBondHoldingbyStocknFund
        Dim objDA As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundTableAdapter
        Dim objDT As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetCurrentBndHoldingbyStockFund(v_dtAccDate, v_sStockCode, ServiceSecurityContext.Current.PrimaryIdentity.Name, v_sFundCode)

        Dim dt As New DataTable
        dt = RiskkUtility.ConvertTableSerialization("BondHoldingwithLimit", objDT)

        Dim oRadar As New ClassRadarBond
        oRadar.BondDataTablewithLimit(dt, v_sStockCode, "S", v_iRange, v_dtAccDate, v_sAction)
        Return dt
    End Function

    ''' <summary>
    ''' Thin pass-through to ClassRadarBond.UpdateFoBnd. Because r_sErrMsg is ByRef, any error text
    ''' that UpdateFoBnd writes to it goes back to the caller instead of an exception.
    ''' </summary>
    Public Sub UpdateFoBndTrnbyDT(v_DTBnd As DataTable, v_sStock As String, v_sSettCurr As String, v_iFrequency As Integer, v_dtTradeDate As Date, v_dtValueDate As Date, v_sCPCode As String, v_dYield As Double, v_dPrice As Double, v_dMaxPrice As Double, v_dtLCD As Date, v_dtNCD As Date, v_iTranMethod As Integer, v_dWSPrice As Double, v_iCrossTrade As Integer, v_sRemark As String, v_sDealerName As String, ByRef r_sErrMsg As String) Implements IRadarBondService.UpdateFoBndTrnbyDT
        Dim oRadar As New ClassRadarBond
        oRadar.UpdateFoBnd(v_DTBnd, v_sStock, v_sSettCurr, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sCPCode, v_dYield, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_iTranMethod, v_dWSPrice, v_iCrossTrade, v_sRemark, v_sDealerName, r_sErrMsg)
    End Sub

    ''' <summary>
    ''' Forwards the column, table, field, operator, value and extra condition strings unchanged to
    ''' the dynamic-query adapter. What they produce is decided entirely by that query.
    ''' </summary>
    Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable Implements IRadarBondService.GetDataDynamically
        Dim objDT As New dsProBndFo.pBondTransactionsDynamicDataTable
        Dim objDA As New dsProBndFoTableAdapters.pBondTransactionsDynamicTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataDynamically(v_sColumn, v_sTable, v_sField, v_sSign, v_sValue, v_sExtraCondition)
        Return objDT
    End Function
    ''' <summary>
    ''' Builds the starting grid for a bond purchase. It reads the company's active funds through
    ''' the general lookup, copies them into a "BndPurchaseDT" table, and lets ClassRadarBond add
    ''' limits in trade mode "B" with action "A".
    ''' </summary>
    Public Function InitializeBondPurchaseDT(v_sFundCode As String, v_sStockCode As String, v_iRange As Integer, v_dtTradeDate As Date) As DataTable Implements IRadarBondService.InitializeBondPurchaseDT
        Dim oRadar As New ClassRadarBond
        Dim dtTemp As New DataTable
        ' An empty fund code becomes Nothing, so the lookup receives a null filter value instead
        ' of an empty string.
        If v_sFundCode = "" Then v_sFundCode = Nothing
        Dim gTable As New dsSDFGeneral.GeneralLookUpDataTable
        Dim gTa As New dsSDFGeneralTableAdapters.GeneralLookUpTableAdapter
        Dim ConditionTable As String
        gTa.Connection = RiskkCommon.GetConnection()
        ' The lookup source is the table-valued function fn_GetFundListByCompany, called with the
        ' current g_CompanyID written inline inside quotes.
        ConditionTable = "dbo.fn_GetFundListByCompany('" & g_CompanyID & "')"
        ' Selects fund code and name from active funds only ("Inactive =0"). The row cap comes
        ' from the company's LookUpCount setting, and CInt throws if that setting is not numeric.
        gTable = gTa.GetData(" qFundCode,FundName", ConditionTable, CInt(RiskkUtility.GetSetting(g_CompanyID, "LookUpCount")), v_sFundCode, "Inactive =0", vbNullString, vbNullString)
        dtTemp = RiskkUtility.ConvertTableSerialization("BndPurchaseDT", gTable)
        oRadar.BondDataTablewithLimit(dtTemp, v_sStockCode, "B", v_iRange, v_dtTradeDate, "A")
        Return dtTemp
    End Function

    ''' <summary>
    ''' Delegates veto and limit assignment to ClassRadarBond. r_DT is ByRef, so the callee may
    ''' replace the table the caller holds, not only modify it.
    ''' </summary>
    Public Sub AssignVetoandLimitTable(ByRef r_DT As DataTable, v_sStockCode As String, v_sTrn As String, v_iRange As Integer, v_dtTradeDate As Date, v_sAction As String, v_bCrossTrade As Boolean) Implements IRadarBondService.AssignVetoandLimitTable
        Dim ORadar As New ClassRadarBond
        ORadar.AssignVetoandLimit(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtTradeDate, v_sAction, v_bCrossTrade)
    End Sub

    ''' <summary>
    ''' Exposes BondDataTablewithLimit directly. By default limits are applied and cross trade is
    ''' off, unless the caller overrides the two optional flags.
    ''' </summary>
    Public Sub BndDTwithLimit(ByRef v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, Optional ByVal ov_bLimit As Boolean = True, Optional ByVal ov_bCrossTrade As Boolean = False) Implements IRadarBondService.BndDTwithLimit
        Dim oRadar As New ClassRadarBond
        oRadar.BondDataTablewithLimit(v_DT, v_sStockCode, v_sTrnMode, v_iRange, v_dtTradeDate, v_sAction, ov_bLimit, ov_bCrossTrade)
    End Sub

    ''' <summary>
    ''' Filters front-office transactions by uploaded flag, transaction code, stock and fund. The
    ''' caller identity is passed first and the flag last.
    ''' </summary>
    Public Function GetFoBndTranbyUploadedFlag(v_sFlag As String, v_sTrnCode As String, v_sStock As String, v_sFund As String) As dsProBndFo.FoBndPositionTrnDataTable Implements IRadarBondService.GetFoBndTranbyUploadedFlag
        Dim objDT As New dsProBndFo.FoBndPositionTrnDataTable
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter

        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByUploadedStockFund(ServiceSecurityContext.Current.PrimaryIdentity.Name, v_sTrnCode, v_sStock, v_sFund, v_sFlag)
        Return objDT
    End Function

    ''' <summary>
    ''' Same filters as GetFoBndTranbyUploadedFlag, but scoped by g_CompanyID instead of the caller
    ''' identity, and it returns rows joined with holding data.
    ''' </summary>
    Public Function GetFoBndTranbyUploadedFlagwithHolding(v_sFlag As String, v_sTrnCode As String, v_sStock As String, v_sFund As String) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable Implements IRadarBondService.GetFoBndTranbyUploadedFlagwithHolding
        Dim objDT As New dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
        Dim objDA As New dsProBndFoTableAdapters.pvFoBndPositionTrnSelectUploadedTrnWithHoldingTableAdapter

        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetFoBndDatawithHolding(g_CompanyID, v_sTrnCode, v_sStock, v_sFund, v_sFlag)
        Return objDT
    End Function

    ''' <summary>
    ''' Sets the Uploaded column of FoBndPositionTrn for every row that matches v_sWhere. v_sWhere
    ''' is passed through as written.
    ''' </summary>
    Public Sub UpdateFoBndTranUploadedFlag(v_sWhere As String, v_sFlag As String) Implements IRadarBondService.UpdateFoBndTranUploadedFlag
        Dim objDA As New dsProBndFoTableAdapters.pBondTransactionsDynamicTableAdapter

        objDA.Connection = RiskkCommon.GetConnection()
        ' The flag is wrapped in single quotes, and any embedded single quote is doubled, so it
        ' reaches the update as a SQL string literal. For example, O'K becomes 'O''K'.
        objDA.UpdateDatabypassingparameters("FoBndPositionTrn", "Uploaded", "'" & Replace(v_sFlag, "'", "''") & "'", v_sWhere)
    End Sub

    ''' <summary>
    ''' Moves a transaction's Omgeo flag through a fixed set of transitions. At most one transition
    ''' applies per call, and a transaction ID with no matching row changes nothing.
    ''' </summary>
    Public Sub UpdateBondTranOmgeoFlag(BondTranId As String, omgeoFlag As String) Implements IRadarBondService.UpdateBondTranOmgeoFlag
        Dim objBondPosTrn As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        objBondPosTrn.Connection = RiskkCommon.GetConnection()
        Dim dtBondPosTrn As dsProBndFo.FoBndPositionTrnDataTable = objBondPosTrn.GetDataByBndTrnID(BondTranId)
        ' Only the first row for the ID is considered. FirstOrDefault gives Nothing for an empty
        ' table, and every branch below checks for that.
        Dim rowBondPosTrn As dsProBndFo.FoBndPositionTrnRow = dtBondPosTrn.FirstOrDefault

        If rowBondPosTrn IsNot Nothing Then
            ' Rule 1: if the stored flag is M, PA, M1, C1, C2 or D, it is simply overwritten with
            ' the incoming flag, whatever that flag is. For example, stored M with incoming PC
            ' saves PC, and the later rules are never reached.
            If rowBondPosTrn.OmgeoFlag.Equals("M") _
                   OrElse rowBondPosTrn.OmgeoFlag.Equals("PA") _
                   OrElse rowBondPosTrn.OmgeoFlag.Equals("M1") _
                   OrElse rowBondPosTrn.OmgeoFlag.Equals("C1") _
                   OrElse rowBondPosTrn.OmgeoFlag.Equals("C2") _
                   OrElse rowBondPosTrn.OmgeoFlag.Equals("D") Then
                rowBondPosTrn.OmgeoFlag = omgeoFlag
                ' Saves only this row through the adapter's single-row Update, then exits, so the
                ' rules below cannot also fire.
                objBondPosTrn.Update(rowBondPosTrn)
                Exit Sub
            End If
        End If

        ' Rule 2: an incoming PC on a stored RN, RM, RA or RB is not stored as PC. The row is set
        ' to RD instead.
        If rowBondPosTrn IsNot Nothing AndAlso omgeoFlag = "PC" Then
            If rowBondPosTrn.OmgeoFlag.Equals("RN") _
                OrElse rowBondPosTrn.OmgeoFlag.Equals("RM") _
                OrElse rowBondPosTrn.OmgeoFlag.Equals("RA") _
                OrElse rowBondPosTrn.OmgeoFlag.Equals("RB") Then
                rowBondPosTrn.OmgeoFlag = "RD"
                objBondPosTrn.Update(rowBondPosTrn)
                Exit Sub
            End If
        End If

        ' Rule 3: an incoming PA on a stored RN becomes RM. For example, stored RN with incoming
        ' PA skips rule 1 (RN is not in its list) and rule 2 (the flag is not PC), and saves RM
        ' here.
        If rowBondPosTrn IsNot Nothing AndAlso omgeoFlag = "PA" Then
            If rowBondPosTrn.OmgeoFlag.Equals("RN") Then
                rowBondPosTrn.OmgeoFlag = "RM"
                objBondPosTrn.Update(rowBondPosTrn)
                Exit Sub
            End If
        End If

        ' Rule 4: an incoming PA on a stored RA becomes RB. Any other combination, such as stored
        ' RD with incoming PA, leaves the row unchanged.
        If rowBondPosTrn IsNot Nothing AndAlso omgeoFlag = "PA" Then
            If rowBondPosTrn.OmgeoFlag.Equals("RA") Then
                rowBondPosTrn.OmgeoFlag = "RB"
                objBondPosTrn.Update(rowBondPosTrn)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the Uploaded flag on a front-office bond transaction. When the flag is "BF", it also
    ''' posts the trade to the back office through ClassBond.BondEVT and then marks the row "BT".
    ''' </summary>
    Public Sub UploadBoBndbyTranID(v_sFoTrnID As String, v_sUploadFlag As String) Implements IRadarBondService.UploadBoBndbyTranID
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        Dim dt As New dsProBndFo.FoBndPositionTrnDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        dt = objDA.GetDataByBndTrnID(v_sFoTrnID)
        Dim oClassBnd As New ClassBond
        ' Only the first row returned for the ID is used. An unknown ID does nothing.
        If dt.Rows.Count <> 0 Then
            Dim dr As dsProBndFo.FoBndPositionTrnRow = dt(0)
            dr.Uploaded = v_sUploadFlag
            ' The new flag is saved before BondEVT runs. If the trade event throws, the row is
            ' left saved as BF and never reaches BT.
            objDA.Update(dt)
            If v_sUploadFlag = "BF" Then
                ' Builds the event from the stored row. TradeDate is used for the trade, purchase
                ' and accounting dates, Proceed is used for both gross and net proceeds, and the
                ' numeric columns are converted with CDbl. Remarks and realized gain/loss are
                ' empty, and IsProceedFixed is False here, unlike in the BondEVT wrapper above.
                oClassBnd.BondEVT(dr.BndBuyTrnID, dr.SettleGroup, dr.qFundCode, dr.qStockCode, dr.TradeDate, dr.qTrnCode, dr.qBndTrnID, CDbl(dr.FaceValue), CDbl(dr.Cost), dr.Price, dr.Yield, CDbl(dr.Proceed), CDbl(dr.Proceed), CDbl(dr.AccInt), dr.TradeDate, dr.ValueDate, dr.TradeDate, dr.SettCurrency, dr.ParID, CDbl(dr.CustodianFee), dr.CustodianCode, dr.qTranMethod, dr.DealerKeyInDate, dr.DealerKeyInBy, dr.CrossTrade, dr.qCPCode, "", dr.LCD, dr.NCD, dr.ExchgRateSF, dr.WSPrice, dr.WSYield, CDbl(dr.WSProfit), CDbl(dr.WSSettledValue), dr.OtherFees, dr.qInvType, "", False, "")
                dr.Uploaded = "BT"
            End If
            ' Second save, needed to store BT. When the flag was not BF, no column changed after
            ' the first save, so this call writes nothing.
            objDA.Update(dt)
            dr = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns confirmation-letter print data for the current g_CompanyID.
    ''' </summary>
    Public Function GetBndConfirmationPrintData() As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable Implements IRadarBondService.GetBndConfirmationPrintData
        Dim objDA As New dsProBndFoTableAdapters.sp_RPTVBndConfirmationLetterTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        ' Using disposes the adapter when the Return exits the block. The returned data table is
        ' separate from the adapter, so the caller still gets the table after disposal.
        Using ta = objDA
            Return ta.GetDataForBndPrinting(g_CompanyID)
        End Using
    End Function
    ''' <summary>
    ''' Thin pass-through to ClassRadarBond.AddFOBond with the same argument order. When omitted,
    ''' the order flag defaults to False and the rep ID defaults to "N/A".
    ''' </summary>
    Public Function AddFoBndTransaction(v_DTdataGrid As DataTable, v_sStockCode As String, v_iTranMethod As Integer, v_sTran As String, v_iFrequency As Integer, v_dtTradeDate As Date, v_dtValueDate As Date, v_sSettCurr As String, v_dCoupon As Double, v_dYield As Double, v_sCPCode As String, v_dPrice As Double, v_dMaxPrice As Double, v_dtLCD As Date, v_dtNCD As Date, v_bFrontOffice As Boolean, v_dtMaturityDate As Date, v_sApprovalID As String, v_sBreachID As String, v_dtAccDate As Date, v_dWSPrice As Double, v_iCross As Integer, v_sPriceType As String, v_sRemark As String, v_sDealerName As String, Optional ByVal ov_bOrder As Boolean = False, Optional ov_sRepID As String = "N/A") As dsProBndFo.FoBndPositionTrnDataTable Implements IRadarBondService.AddFoBndTransaction
        Dim oRadar As New ClassRadarBond
        Return oRadar.AddFOBond(v_DTdataGrid, v_sStockCode, v_iTranMethod, v_sTran, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sSettCurr, v_dCoupon, v_dYield, v_sCPCode, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_bFrontOffice, v_dtMaturityDate, v_sApprovalID, v_sBreachID, v_dtAccDate, v_dWSPrice, v_iCross, v_sPriceType, v_sRemark, v_sDealerName, ov_bOrder, ov_sRepID)
    End Function


    ''' <summary>
    ''' Reads settlement transactions for a fund on an accounting date through the adapter's
    ''' reversal-oriented query, scoped by g_CompanyID.
    ''' </summary>
    Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.BoDORDAVIOSettlementTrnDataTable Implements IRadarBondService.GetSettlement4Reversal
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        Dim objDT As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByAccdtFundnRev(g_CompanyID, v_dtAccDate, v_sFundCode)
        Return objDT
    End Function


    ''' <summary>
    ''' Looks up settlement transactions by a single settlement ID.
    ''' </summary>
    Public Function GetSettbySettID(ByVal v_sSettleID As String) As DsProGenBo.BoDORDAVIOSettlementTrnDataTable Implements IRadarBondService.GetSettbySettID
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        Dim objDT As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataBySettleID(v_sSettleID)
        Return objDT
    End Function

    ''' <summary>
    ''' Reads position transactions for a stock from the last coupon date, passing the literal "%%"
    ''' as the fund argument and "BI" as the transaction code.
    ''' </summary>
    Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarBondService.GetBNDCounponTrn
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim objDT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByFundStockAccDTTrnCodeRange("%%", v_sStock, v_dtLCD, "BI")
        Return objDT
    End Function

    ''' <summary>
    ''' Reads holding history for one history date, stock and fund. The stock is passed before the
    ''' fund, in the same order as this signature.
    ''' </summary>
    Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarBondService.GetHoldingbyHistDateStockFund
        Dim objDT As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetDataByHistoryDateFundStock(v_dtHistDate, v_sStock, v_sFund)
        Return objDT
    End Function

    ''' <summary>
    ''' Both filters are optional and default to Nothing. Note that stock comes before fund in the
    ''' adapter call, the reverse of this signature, and the caller identity is passed last.
    ''' </summary>
    Public Function GetHoldingForBndImpairment(v_dtImpairDate As Date, Optional v_sFund As String = Nothing, Optional v_sStock As String = Nothing) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarBondService.GetHoldingForBndImpairment
        Dim objDT As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim objDA As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        objDA.Connection = RiskkCommon.GetConnection()
        objDT = objDA.GetBndImpairmentDatabyHistoryDTStockFund(v_dtImpairDate, v_sStock, v_sFund, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        Return objDT
    End Function

    ''' <summary>
    ''' Returns whatever the adapter's TOP1 query yields for the stock. This uses the front-office
    ''' dataset's copy of the history table, not the back-office one.
    ''' </summary>
    Public Function GetTop1HoldingbyStock(v_sStock As String) As dsProBndFo.BoDORDAVIOPositionMstHstDataTable Implements IRadarBondService.GetTop1HoldingbyStock
        Dim objDT As New dsProBndFo.BoDORDAVIOPositionMstHstDataTable
        Dim objDA As New dsProBndFoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        objDA.Connection = RiskkCommon.GetConnection
        objDT = objDA.GetTOP1DataBYSTOCK(v_sStock)
        Return objDT
    End Function

    ''' <summary>
    ''' Runs the adapter's DeleteAllFoBndPositionTrn command, which takes no filter arguments.
    ''' </summary>
    Public Sub DeleteAllFoBndPositionTrn() Implements IRadarBondService.DeleteAllFoBndPositionTrn
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection
        objDA.DeleteAllFoBndPositionTrn()
    End Sub
    ''' <summary>
    ''' Returns front-office transactions for approval, filtered by the CA class and trade date
    ''' passed in.
    ''' </summary>
    Public Function GetFoBndPositionTrnTranApproval(v_sCAClass As String, v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable Implements IRadarBondService.GetFoBndPositionTrnTranApproval
        Dim objDA As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        objDA.Connection = RiskkCommon.GetConnection
        Return objDA.GetDataForTranApproval(v_sCAClass, v_dtTradeDate)
    End Function
End Class
End Namespace
