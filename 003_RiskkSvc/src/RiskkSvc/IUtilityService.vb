' Declares the WCF service contract for shared utility calls: currency rounding and exchange
' rates, business and working day arithmetic, fund and stock attributes, generic table lookups,
' file transfer and report generation. Every operation declares ServiceFault as its fault type, so
' a failure reaches the client as a typed fault and not as a raw exception. The contract holds no
' state and sets no call order. Each operation is a separate request and reply, and the
' implementing class and the binding decide how it runs.
Imports System.IO
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
''' <summary>
''' Exception shielding covers the whole contract: exceptions thrown by the implementation go
''' through the exception handling policy and become faults. Clients see only what that policy maps
''' into the ServiceFault.
''' </summary>
<ExceptionShielding()>
    <ServiceContract()>
Public Interface IUtilityService

    ''' <summary>
    ''' The currency code is passed with the amount, so the rounding precision can vary by currency.
    ''' The caller does not supply a number of decimals here, unlike CustomRound.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CurrencyRound(ByVal v_dAmount As Double, ByVal v_sCurrency As String) As Double

    ''' <summary>
    ''' v_dUFV is ByRef, and WCF sends ByRef arguments in both the request and the reply. The
    ''' caller's variable is overwritten with the value the service leaves in it, and that value
    ''' comes back alongside the String result.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CustomRound(ByRef v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer) As String

    ''' <summary>
    ''' Takes a cycle and a range but no starting date, so the date the result counts from comes
    ''' from the service side.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoBizDate(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As Date

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFundCurrency(ByVal v_sFundCode As String) As String

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetStockCurrency(ByVal v_sStockCode As String) As String


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetStockName(ByVal v_sStockCode As String) As String


    ''' <summary>
    ''' Takes a date and returns a date. Callers step back through business dates by calling this
    ''' repeatedly with the previous result.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFendarenRunNo(ByVal v_ModeCode As String) As String


    ''' <summary>
    ''' GetWeekDay, GetWorkDay and GetWorkDayCash all move a start date by a day count. They differ
    ''' only in the third input: none here, a holiday country for GetWorkDay, and a stock code for
    ''' GetWorkDayCash.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetWeekDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As Date


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetWorkDay(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String) As Date


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetWorkDayCash(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String) As Date


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetGlobalCurrency() As String


    ''' <summary>
    ''' r_sMesg and r_sErrMesg are ByRef, so they travel back in the reply. Callers read them after
    ''' the call as well as the returned rate.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetExchangeRate(ByVal v_RateDate As Date, ByVal v_CommodityCurr As String, ByVal v_PriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_ExchangeMethod As String, ByVal v_iErrLevel As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_iFxSource As Integer) As Double


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetDesc(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String) As String


    ''' <summary>
    ''' GetFinYearStart and GetFinYearEnd take the same fund and valuation date, so a caller can
    ''' bracket the financial year containing that date with the two calls.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFinYearStart(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFinYearEnd(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCompanySetting(ByVal v_strSettingName As String) As String


    ''' <summary>
    ''' VB optional defaults are not part of WCF metadata. A client built from a generated proxy
    ''' must pass every argument, while one sharing this interface through a channel gets the
    ''' default of an empty string. The same holds for every optional parameter below.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CheckRecExist(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, Optional ByVal o_ExtraCondition As String = "") As Boolean


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCloseCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer


    ''' <summary>
    ''' The four optional strings default to Nothing and arrive at the service as null, not as empty
    ''' strings. The result is a typed table serialized with its schema.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetLookUpData(ByVal v_sColumnsList As String, ByVal v_sTableName As String, Optional ByVal v_sKey As String = Nothing, Optional ByVal v_sCriteria As String = Nothing, Optional ByVal v_sFilterBy As String = Nothing, Optional ByVal v_sOrderBy As String = Nothing) As dsSDFGeneral.GeneralLookUpDataTable

    ''' <summary>
    ''' Declared as an operation, so each read of this time is a network round trip. The value comes
    ''' from the service's clock, not the caller's.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function g_dtSysNow() As DateTime

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetColList(ByVal v_sTable As String) As dsSDFSystem.sp_DynamicSQLDataTable

    ''' <summary>
    ''' Both inputs are optional, so the operation can be called with an exchange, a stock code,
    ''' both, or neither.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetNoOfSettleDays(Optional ByVal ov_strExchange As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing) As Integer

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetDynamicData(ByVal v_sSQL As String) As dsSDFSystem.sp_DynamicSQLDataTable


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCounterPartyCode(ByVal v_sAccNumber As String) As String

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetDBServerName() As String

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function getRollCheckDate() As DateTime


    ''' <summary>
    ''' Returns an untyped DataSet, which WCF serializes together with its schema. The shape of the
    ''' tables depends on the table named at run time.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GettheTableForReport(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String) As System.Data.DataSet

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
   Function GetCycleDetails(ByVal v_sCol As String, ByVal v_iCycle As Integer) As String

    ''' <summary>
    ''' The reply carries a UserSecurityInfo instance, so that type must be serializable for this
    ''' operation to return.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))>
    Function GetUserSession() As UserSecurityInfo

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))>
    Function GetFixProtocolConnect() As Boolean


    ''' <summary>
    ''' Omitted arguments take the following defaults. v_bApprove is True. v_dIntRate is Nothing,
    ''' which for a Double is 0.0, so an omitted rate and an explicit zero arrive the same. v_iBasis
    ''' is -1 and v_iCalcMethod is 0.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function AutoCreateSecurity(ByVal v_sStockCode As String, ByVal v_sStockName As String, ByVal v_sStockDesc As String, ByVal v_sProductType As String, ByVal v_sAssetClass As String, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_sAccType As String, ByVal v_sSecPdfTable As String, ByVal v_sSecPdfType As String, ByVal v_iCycle As Integer, Optional ByVal v_bApprove As Boolean = True, Optional ByVal v_sDevFloatCurr As String = "", Optional ByVal v_sDevFixCode As String = "", Optional ByVal v_iCalcMethod As Integer = 0, Optional ByVal v_sCurrencyPair As String = Nothing, Optional ByVal v_dIntRate As Double = Nothing, Optional ByVal v_iBasis As Integer = -1) As Boolean

    ''' <summary>
    ''' Takes two currency and amount pairs within one currency pair and returns a Double.
    ''' GetAmountByCcyPairExchg goes the other way: it takes one amount and a rate and returns the
    ''' other amount.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CalcCcyPairExchgRate(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double) As Double


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetAmountByCcyPairExchg(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double) As Double

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function PerformEncryptionDecryption(ByVal v_iEncryptDecrypt As Integer) As Boolean

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetGSTRateByCountryNDate(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_Date As Date) As Double


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBndYieldTolerance() As Double

    ''' <summary>
    ''' GetFundCycle, GetStockCycle and GetCashCycle return integer cycles keyed by fund, stock, or
    ''' fund plus an optional stock code. GetCashCycle's stock code defaults to an empty string.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFundCycle(ByVal v_sFundCode As String) As Integer

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFundType(ByVal v_sFundCode As String) As Integer

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetStockCycle(ByVal v_sStockCode As String) As Integer


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetCashCycle(ByVal v_sFundCode As String, Optional ByVal v_sStockCode As String = "") As Integer

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function CheckExtFundMng(ByVal v_sFundCode As String) As Boolean

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetFundCshAccruedValuation(ByVal v_sFundCode As String) As Integer

    ' get unit history at fund group level
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))> _
    Function GetBoDORDAVIOPositionMstHstByFundGrpDate(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProGenFo.BoDORDAVIOPositionMstHst_OverviewDataTable

    ''' <summary>
    ''' v_sHistoryDate is a DateTime despite its string-style prefix. Its Kind travels with the
    ''' serialized value.
    ''' </summary>
    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))>
    Function StockViewDropdownList(ByVal v_sProductType As String, ByVal v_sStockFilter As String, ByVal v_sHistoryDate As DateTime) As dsSDFCommon.StockViewDropListDataTable

    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))>
    Function GetBoDORDAVIONavTwrrHstProductMarketValueChartData(ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As DsProGenFo.pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable


    <OperationContract()> _
    <FaultContract(GetType(ServiceFault))>
    Function GetTranInvType(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean) As String

    <OperationContract()> _
   <FaultContract(GetType(ServiceFault))>
    Function GetExpFlagByFund(ByVal v_sFundCode As String) As Boolean


    <OperationContract()> _
   <FaultContract(GetType(ServiceFault))>
    Function GetGSTExpFlagByFund(ByVal v_sFundCode As String) As Boolean

    ''' <summary>
    ''' A Sub without IsOneWay is still request and reply, so the client waits for completion and
    ''' can receive a ServiceFault.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UploadFile(ByVal fileInfo As RemoteFileInfo)

    ' DownloadType and fileName select the file to download
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function DownloadFile(ByVal DownloadType As String, ByVal fileName As String) As Stream

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetFundFXSource(ByVal v_sFundCode As String) As Integer

    ''' <summary>
    ''' The report is generated and returned as a Stream in one call, and the client must close the
    ''' stream it receives. The parameters have no ByVal, which is VB's default passing mode.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenerateAndDownloadISSHoldingReport(HistoryDate As Date, qFundGrpCode As String) As Stream

    ''' <summary>
    ''' Takes a value date, while GetAgencyCurrCloseDate takes nothing, so the current close date
    ''' comes from the service side.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAgencyLstCLoseDate(ByVal v_dtValueDate As Date) As Date

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetAgencyCurrCloseDate() As Date


    ' Generate custody client on-boarding file
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GenerateValnenixCustodyClientOnBoardingFile(ByVal startDate As Date, ByVal endDate As Date) As Boolean

End Interface
End Namespace
