' Declares the WCF service contract for the derivative side of the service: LNK position reads and
' saves, currency orders and hedge drill-downs, fund and bond analytics, DEV fund views, FWD
' maturity and valuation-code updates, yield-curve upkeep, and GEN events and holdings. Every
' member is a request-reply operation that declares ServiceFault. Data moves as typed or untyped
' DataTables and as scalars, so every parameter and return type must stay serializable. The
' interface-level ExceptionShielding attribute turns unhandled service exceptions into faults
' through the configured Enterprise Library policy.
Imports System.Data
Imports System.Data.SqlClient
Imports CALDANOProProject.DAL
Imports System.ServiceModel
Imports System.Transactions
Imports DSProDev
Imports RiskkSvc.DsProDevBo
Imports DSProDevT25
Imports DevExpress.Spreadsheet
Imports System.Math
Imports WeknowUdont
Imports RiskkSvc.DsProDevFo
Imports ValmeLor.Templates.HtmlEmail
Imports ValmeLor.Managers.EmailHandler
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
    ''' <summary>
    ''' Changing any member's name, parameter list or types changes the published contract, so
    ''' client proxies generated from it must be regenerated at the same time. WCF needs unique
    ''' operation names, so an overload added here needs an explicit Name on its OperationContract.
    ''' </summary>
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IRadarDerivativeService
        '---Forward---

#Region "Forward"
        ''' <summary>
        ''' Returns the same typed table as the by-transaction, by-order, by-fund and unfiltered
        ''' reads below, so a client can bind all of these results to one row shape.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKFoList(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String) As FoLnkPositionTrnDataTable

        ''' <summary>
        ''' Each field of the transaction arrives as its own positional argument rather than as a
        ''' table. The argument order is therefore part of the contract: inserting or reordering a
        ''' parameter shifts every caller, and two neighbouring Date or Double arguments can be
        ''' swapped without any compile error.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SaveLNKFoTrn(ByVal v_sTrnID As String, ByVal v_sOrderID As String, ByVal v_sFundCode As String, ByVal v_sBaseCurr As String, ByVal v_sAltCurr As String, ByVal v_sStockCode As String,
                               ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPayDate As Date, ByVal v_iTenor As Integer,
                                ByVal v_dPrincipalAmt As Double, ByVal v_dYield As Double, ByVal v_dWSYield As Double, ByVal v_dSpotRate As Double, ByVal v_dStrikeRate As Double, ByVal v_dSettleAmount As Double,
                                 ByVal v_dWSProfit As Double, ByVal v_dWSSettleValue As Double,
                               ByVal v_sRepresentativeID As String, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sUploaded As String,
                               ByVal v_dCurrentMktYield As Double, ByVal v_sBankAccNo As String, ByVal v_sInstructionID As String, ByVal v_sTreasuryDealer As String, ByVal v_sCurrencyPair As String,
                               ByVal v_sSettCurr As String, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String,
                               ByVal v_sTrnCode As String, ByVal v_dLNPrice As Double, ByVal v_dUnderlyingUnit As Double, ByVal v_dExchgRate As Double) As Boolean

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKFoTrnByTrnID(ByVal v_sTrnID As String) As FoLnkPositionTrnDataTable

        ''' <summary>
        ''' Row states travel with the serialized table, so the service sees which rows the client
        ''' added, changed or deleted. The operation is a Sub but not one-way, so the caller still
        ''' waits for the reply and can receive a ServiceFault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFOLNKTran(ByVal v_DT As FoLnkPositionTrnDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKFoTrnByOrderID(ByVal v_sOrderID As String) As FoLnkPositionTrnDataTable

        ''' <summary>
        ''' Maps one status code to its display text as a plain String. It is the only
        ''' scalar-returning read in this region.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKStatusDesc(ByVal v_sStatus As String) As String

        ''' <summary>
        ''' Takes no filter at all, unlike the other reads here. The size of its reply is limited by
        ''' the maximum received message size set on the client's binding.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKFoTrn() As FoLnkPositionTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKFoTrnByFund(ByVal v_sFundCode As String) As FoLnkPositionTrnDataTable

#End Region

        '-----------------------------------------------------------------Currency--------------------------------------------------------------------

#Region "Currency"
        ''' <summary>
        ''' Returns a table typed in DsProGenBo rather than the LNK position table, so clients
        ''' handle this listing with a different row type.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetLNKTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable

        ''' <summary>
        ''' An untyped DataTable needs a TableName before WCF can serialize it. Date is a value
        ''' type, so v_dtRevMatDate must still be supplied when v_bReplaceMatDate is False; passing
        ''' Nothing sends DateTime.MinValue.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ReverseLNKEvent(ByVal v_DT As DataTable, ByVal v_bReplaceMatDate As Boolean, ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date) As Boolean

        ''' <summary>
        ''' Every input is an explicit argument, with v_iBasis as a bare integer code. The result is
        ''' a Double with no currency attached, so the caller pairs it with the v_sSettCur it
        ''' passed.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetAccrInterest(ByVal v_dtPurchaseDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dPar As Double, ByVal v_dRate As Double,
                                 ByVal v_iBasis As Integer, ByVal v_sSettCur As String) As Double

        ''' <summary>
        ''' The two drill operations that follow take the same fund code plus one currency: a hedge
        ''' currency for the FWD detail and an asset currency for the Oth detail. Each returns its
        ''' own typed table.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurrencyHedgeData(ByVal v_sFundCode As String) As DsProDevFo.spFoFWDGetCurHedgeDataDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurHedgeFWDMstDrill(ByVal v_sFundCode As String, ByVal v_sHedgeCurrency As String) As DsProDevFo.pGetCurHedgeFWDMstListDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurHedgeOthMstDrill(ByVal v_sFundCode As String, ByVal v_sAssetCurrency As String) As DsProDevFo.pGetCurHedgeOthAssetMstListDataTable

        ''' <summary>
        ''' The untyped table needs a TableName to serialize. The two Booleans are independent, so a
        ''' caller can pass both, either one or neither.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SaveFOFWDTrn(ByVal v_DT As DataTable, ByVal v_bAllocate As Boolean, ByVal v_bRollover As Boolean) As Boolean

        ''' <summary>
        ''' Takes the same typed table as SaveFoCurrencyOrderTrn but returns nothing, so a failure
        ''' can reach the caller only as a fault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateFoCurOrdTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function SaveFoCurrencyOrderTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable) As Boolean

        ''' <summary>
        ''' Has exactly the same parameters and return type as
        ''' GetFoCurOrdTrnByFundNTradeDateForOrder, so callers choose between the two by name alone.
        ''' v_sStatus and v_sProductType are free strings with no fixed set of values in the
        ''' contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoCurOrdTrnByFundNTradeDate(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As FoCurOrderTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As FoCurOrderTrnDataTable

        ''' <summary>
        ''' Takes no trade date, unlike the two reads above; only the fund code and product type are
        ''' passed.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoCurOrdTrnByFundUploadedFT(ByVal v_sFundCode As String, ByVal v_sProductType As String) As FoCurOrderTrnDataTable

        ''' <summary>
        ''' Returns order rows in FoCurOrderTrnDataTable for the given group ID, not a single ID
        ''' value.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurGrpID(ByVal v_sCurGrpID As String) As FoCurOrderTrnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoCurOrdTrnByCurOrdID(ByVal v_ID As String) As FoCurOrderTrnDataTable

#End Region

        '----------------------------------------------------------------Structured Fees--------------------------------------------------------------------

#Region "Structured Fees"
#End Region

        '----------------------------------------------------------------Deposit--------------------------------------------------------------------

#Region "Deposit"
#End Region

        '----------------------------------------------------------------Reverse Repo--------------------------------------------------------------------

#Region "Reverse Repo"
#End Region

#Region "CALDANO Reporting"
        ''' <summary>
        ''' The reporting reads return tables from dsProRskPa, a different dataset from the Fo and
        ''' Bo tables above. v_sSimMethod is a free string with no set of values fixed by the
        ''' contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFundAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sSimMethod As String) As dsProRskPa.spFundAnalyticsDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFundAnalyticsSingleStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsProRskPa.spFundAnalyticsSingleStockDataTable

        ''' <summary>
        ''' Several stock codes are packed into one String rather than an array, so the caller and
        ''' the service must agree on how the codes are separated.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSimDailyStockRtn(ByVal v_sStockCodeList As String) As dsProRskPa.pGetSimDailyStockRtnDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFundTWRR(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date) As dsProRskPa.sp_GetFundTWRRDataTable

        ''' <summary>
        ''' Despite the Run prefix, this is an ordinary request-reply call that returns a table. The
        ''' client sees results only when the whole call completes, and v_dTargetPerc and v_iTop
        ''' have no range fixed by the contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function RunDeepMining(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_sProductType As String, ByVal v_dTargetPerc As Double, ByVal v_iTop As Integer) As dsProRskPa.spFADeepMiningDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBondAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.spBondAnalyticsDataTable

        ''' <summary>
        ''' Adds a stock code and three Doubles, v_dUFV, v_dBndPrice and v_dYTM, to the arguments of
        ''' GetBondAnalyticsData, so a client must already hold those figures before calling.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetBondAnalyticsSingleBond(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String, ByVal v_dUFV As Double, ByVal v_dBndPrice As Double, ByVal v_dYTM As Double) As dsProRskPa.spBondAnalyticsSingleBondDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetaAnalyticDataByAnalyticIDNType(ByVal v_sAnalyticsID As String, ByVal v_AnalyticType As String) As dsProRskPa.aaDORDAVIOAnalyticDataSdfDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetYieldCurveByDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.pGetYieldCurveByDateDataTable

        ''' <summary>
        ''' The duration and tolerance arrive as plain Doubles next to v_iTop; the contract fixes no
        ''' unit or range for them.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function RunBADeepMining(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtValueDate As Date, ByVal v_dDuration As Double, ByVal v_dDurTolerance As Double, ByVal v_iTop As Integer) As dsProRskPa.spBADeepMiningDataTable


#End Region
#Region "CALDANODev"
        ''' <summary>
        ''' Takes a fund group and a history date and returns sp_GetDevMstFundViewDataTable.
        ''' GetFoDEVMstFundView takes the group code alone and returns a different typed table, so
        ''' the two results cannot be swapped in client binding.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetDEVMstFundView(ByVal v_strFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProDevFo.sp_GetDevMstFundViewDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFoDEVMstFundView(ByVal v_strFundGrpCode As String) As DsProDevFo.FoDevMstFundViewDataTable
#End Region

#Region "FWD Maturity"
        ''' <summary>
        ''' v_iCycle is a bare Integer with no range fixed by the contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetCurFWDMaturityList(ByVal v_iCycle As Integer, ByVal v_sFundCode As String) As DsProDevFo.pGetCurFWDMaturityListDataTable

        ''' <summary>
        ''' The untyped table needs a TableName before WCF can serialize it.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdFWDMaturityAmt(ByVal v_DT As DataTable) As Boolean
#End Region

#Region "FWD ValCode"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFWDTrnListValCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As DsProDevBo.pGetFWDTrnValCodeDataTable

        ''' <summary>
        ''' r_sMsg is ByRef, so WCF carries it both ways. When the reply arrives, the service's
        ''' final value replaces the caller's string, alongside the Boolean result.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function UpdateFWDValCode(ByVal v_DT As DataTable, ByRef r_sMsg As String) As Boolean
#End Region

#Region "Yield Curve"
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetSelectedYCurve(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qBenchmarkCode As String) As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub UpdateaaDORDAVIOYieldCurveHst(ByVal v_DT As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable)

        ''' <summary>
        ''' Identifies what to delete by value date, benchmark code and a Double tenor. As a Sub, it
        ''' reports failure only through a fault.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub DeleteYCurve(ByVal v_dtValdate As Date, ByVal v_qBenchmarkCode As String, ByVal v_dtTenor As Double)




        ''' <summary>
        ''' As a Sub, this operation returns its outcome only through the ByRef r_sMessage, which
        ''' WCF sends back in the reply. Every Date argument, including v_dtLCD, v_dtNCD and
        ''' v_dt1stPmtDate, must be given a value because Date is a value type; Nothing becomes
        ''' DateTime.MinValue.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub GENEvent(ByVal v_DT As DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_sDerType As String, ByVal v_dtTradeDate As Date,
                       ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sRiskCPCode As String,
                       ByVal v_sTradeCPCode As String, ByVal v_sSettCur As String, ByVal v_sAssetAccType As String, ByVal v_sParcelAve As String, ByVal v_sValMethod As String, ByVal v_sInvType As String,
                       ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_iBasis As Integer, ByVal v_dIntRate As Double, ByVal v_iFreq As Integer, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date,
                       ByVal v_dt1stPmtDate As Date, ByVal v_iPmtMethod As Integer, ByVal v_sRemarks As String, ByRef r_sMessage As String)

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function LoadGENHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentGENHoldingDataTable

        ''' <summary>
        ''' r_DT is ByRef, so the reply carries the table back and the client variable is replaced
        ''' by the deserialized copy rather than changed in place. The table needs a TableName to
        ''' serialize.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Sub AssignGENLimit(ByRef r_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String)

        ''' <summary>
        ''' Takes only a reversal date, whereas ReverseLNKEvent also takes an accounting date and a
        ''' maturity option.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function ReverseGENEvent(ByVal v_DT As DataTable, ByVal v_dtRevDate As Date) As Boolean

        ''' <summary>
        ''' Returns BoDORDAVIOPositionTrnDataTable, the same row type as GetLoanTrn in the loan
        ''' contract.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetGENTrnListing(ByVal v_sFundCode As String, ByVal v_sStockcode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable


#End Region

    End Interface
End Namespace
