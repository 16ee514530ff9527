' Declares the WCF service contract for rate and reference data: currency rates and pairs, stock
' prices, indices and special indices, benchmarks and their rates, index baskets, stock code
' changes and GST GAF records. Reads return typed data tables, scalar values (a close price, total
' basket weights) or an untyped DataTable for index returns. Most writes take back the matching
' typed table, and deletes are keyed by a code, a date or both. Every operation declares
' ServiceFault as its fault detail, and ExceptionShielding sends unhandled exceptions through the
' Enterprise Library exception policy.
Imports System.Data
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports ValmeLor

Namespace RiskkSvc
''' <summary>
''' No operation sets IsOneWay, so even the Sub operations make the client wait until they finish
''' and can return a ServiceFault.
''' </summary>
<ServiceContract()>
<ExceptionShielding()>
Public Interface ISDFRateRefService

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetIndexSDF() As dsSDFRateRef.BoDORDAVIOIndexSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateCurrencyRateSdf(ByVal v_DT As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable)

    ''' <summary>
    ''' Takes a start date, an end date and an Integer source, and returns the same table type that
    ''' UpdateCurrencyRateSdf accepts.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrencyRateByDateRange(ByVal v_dtValDay As Date, ByVal v_dtLstValDay As Date, ByVal v_iSource As Integer) As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable

    ''' <summary>
    ''' Takes a single date and a pair of currency IDs, together with the same source selector as
    ''' the range query.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrencyByDateCommPrice(ByVal CurrencyDate As Date, ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal v_iSource As Integer) As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdatePriceSDF(ByVal v_DT As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable)

    ''' <summary>
    ''' Takes only a stock code and no date, so the contract gives no way to limit the deletion to
    ''' one day.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeletePriceByStockCode(ByVal StockCode As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceByStockDateRange(ByVal v_strStockCode As String, ByVal v_dStartDate As Date, ByVal v_dEndDate As Date) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable

    ''' <summary>
    ''' Looks up a single date for one code and source, while GetPriceByStockDateRange covers a
    ''' range and has no source argument.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceCloseByDateCodeSource(ByVal PriceDate As Date, ByVal StockCode As String, ByVal Source As Integer) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceByDate(ByVal v_dtDate As Date) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable


    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceByStockCode(ByVal StockCode As String) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable

    ''' <summary>
    ''' Takes the same table type as UpdatePriceSDF but also reports a Boolean outcome.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function UploadPrice(ByVal v_DT As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable) As Boolean

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPriceChartDataByStockDateRange(ByVal v_sStockCode As String, ByVal v_iSource As Integer, ByVal v_dtBeginDate As Date, ByVal v_dtEndDate As Date) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable

    ''' <summary>
    ''' Returns a single Double for a stock code and has no date or source argument, unlike
    ''' GetPriceCloseByDateCodeSource.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetClosePrice(ByVal v_sStockCode As String) As Double

    ''' <summary>
    ''' The caller sends only a price date and a country code, not a table, and gets back a Boolean.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function DownloadEqtPriceFromFendarenApi(ByVal priceDate As Date, countryCode As String) As Boolean


    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBenchMarkRate(ByVal v_dtDate As Date, v_sBenchMark As String) As dsSDFRateRef.paaDORDAVIOFloatIndexRateSDFSelectDataTable

    ''' <summary>
    ''' The date and benchmark are passed alongside the table, even though they match the key that
    ''' GetBenchMarkRate takes.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBenchMarkRate(ByVal v_dtDate As Date, ByVal v_sBenchMark As String, ByVal v_DT As dsSDFRateRef.paaDORDAVIOFloatIndexRateSDFSelectDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSpecialIndexSdf() As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateSpecialIndexSdf(ByVal v_DT As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable)

    ''' <summary>
    ''' Takes only the index code, the same key used to identify special indices in
    ''' UpdateSpecialIndexSdf rows.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteSpIndex(ByVal v_sIndex As String)

    ''' <summary>
    ''' v_DT is an untyped DataTable, so it must have a TableName or WCF cannot serialize it, and
    ''' its columns are not fixed by the contract.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateIndicesOrRate(ByVal v_DT As DataTable, ByVal v_sIndex As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetIndexByDate(ByVal v_sIndex As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable

    ''' <summary>
    ''' Uses the same table type that GetIndexByDate and GetMaxIndexDate return.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateIndexTrn(ByVal v_DT As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetMaxIndexDate(ByVal v_sIndex As String, ByVal v_dtValDate As Date) As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable

    ''' <summary>
    ''' Also takes an untyped DataTable, so the same TableName requirement applies.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub GenSpeicalIndexByBatch(ByVal v_DT As DataTable)

    ''' <summary>
    ''' Returns an untyped DataTable, so callers must read its columns by name at run time instead
    ''' of through typed accessors.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetIndexReturn(ByVal v_dtBaseDate As Date, ByVal v_dtEndDate As Date, ByVal v_sIndex As String, ByVal v_sReturnType As String) As DataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetLastUploadIndexDate(ByVal v_dtValueDate As Date) As dsSDFRateRef.pBoDORDAVIOIndexTrnGetLastUploadDateDataTable

    ''' <summary>
    ''' The benchmark list and column list each travel as a single string, so their format is agreed
    ''' between client and service, not enforced by the contract.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetPivotIndexData(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBMList As String, ByVal v_sBMColList As String, ByVal v_sBMType As String) As dsSDFRateRef.spGetPivotBenchmarkDataDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetIndexType() As dsSDFRateRef.aaDORDAVIOIndexTypeSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSpIndexRate(ByVal v_sIndex As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateCurrencyPairSdf(ByVal v_DT As dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteCurrencyPairSdf(ByVal v_sCurrencyPair As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetCurrencyPairDetails(ByVal v_sCurrencyPair As String) As dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable

    ''' <summary>
    ''' Returns the same table type as GetIndexType, but filtered by an Integer category argument.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetIndexbyCategory(ByVal v_iCategory As Integer) As dsSDFRateRef.aaDORDAVIOIndexTypeSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBenchmark() As dsSDFRateRef.aaDORDAVIOBenchmarkSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetSelectedBenchmarkRate(ByVal v_qBenchmarkCode As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsSDFRateRef.aaDORDAVIORateBenchmarkSdfDataTable

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateaaDORDAVIORateBenchmarkSdf(ByVal v_DT As dsSDFRateRef.aaDORDAVIORateBenchmarkSdfDataTable)

    ''' <summary>
    ''' Deletion is keyed by both benchmark code and date, which matches the filter that
    ''' GetSelectedBenchmarkRate uses.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteBenchmarkRate(ByVal v_sBenchmarkCode As String, ByVal v_dtdate As Date)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBoDORDAVIOIndexBasketDefSdf(ByVal v_DT As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetIndexBasketByValueDateNIndex(ByVal v_dtValueDate As Date, ByVal v_sIndex As String) As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable

    ''' <summary>
    ''' Takes the value date and benchmark separately from the rows, together with a Boolean flag,
    ''' and returns a Boolean, while UpdateBoDORDAVIOIndexBasketDefSdf takes only the table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function SaveIndexBasket(ByVal v_DTInsert As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable, ByVal v_dtValueDate As Date, ByVal v_sIndexBenchmark As String, ByVal v_bNew As Boolean) As Boolean

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoDORDAVIOIndexBasketDefSdfByStockCode(ByVal v_sStockCode As String) As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable

    ''' <summary>
    ''' Returns one Double total for a benchmark and an Integer sector, and the KLSE variant below
    ''' has the same shape.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoDORDAVIOIndexBasketDefSdfTotalWeightByIntSectorBenchmark(ByVal v_sBenchmark As String, ByVal v_sIntSector As Integer) As Double

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetBoDORDAVIOIndexBasketDefSdfTotalWeightByKLSESectorBenchmark(ByVal v_sBenchmark As String, ByVal v_sKLSESector As Integer) As Double

    ''' <summary>
    ''' Takes scalar fields, including both StockCode and OriginStockCode, instead of a data table.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateAllStockCode(ByVal ProductType As String,
                       ByVal StockCode As String,
                       ByVal OriginStockCode As String,
                       ByVal KeyInBy As String,
                       ByVal KeyInDate As Date,
                       ByVal StockName As String,
                       ByVal Description As String)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Function GetGSTGAFByDate(ByVal v_StartDate As Date, ByVal v_EndDate As Date, v_COID As String) As DsProGenGST.sp_GenerateGSTGAFDataTable

    ''' <summary>
    ''' Takes only an end date, while GetGSTGAFByDate takes a start date, an end date and a company
    ''' ID.
    ''' </summary>
    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub DeleteGSTGAF(ByVal v_EndDate As Date)

    <OperationContract()>
    <FaultContract(GetType(ServiceFault))>
    Sub UpdateBoAAAGSTGAFTrn(ByVal v_DT As DsProGenGST.BoAAAGSTGAFTrnDataTable)

End Interface
End Namespace
