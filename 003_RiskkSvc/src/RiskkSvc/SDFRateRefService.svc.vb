' A WCF service class that implements ISDFRateRefService over reference data: currency rates and
' pairs, security prices, indices, special indices, benchmark rates, index baskets and GST GAF
' records. Most methods create a fresh typed table adapter, point it at GetConnection(), and
' either return the typed DataTable it fills or push a caller's edited table back to the database.
' Nothing is kept between calls, so the methods can be called in any order. Several writes call
' AuditLog before touching the database, and heavier work is handed to ClassSODEOD, ClassIndex and
' ClassGST. One method pulls equity prices from a web API, merges them into the day's Source 1
' price rows and saves them through UploadPrice, with a second ISIN-based request for securities
' the first response missed.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Text
Imports System.Transactions
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.Spreadsheet.Charts
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Export

Namespace RiskkSvc
Public Class SDFRateRefService
    Implements ISDFRateRefService

    ''' <summary>
    ''' Fill loads every row the adapter's default query returns into the new table. No rows gives
    ''' an empty table, not Nothing.
    ''' </summary>
    Public Function GetIndexSDF() As dsSDFRateRef.BoDORDAVIOIndexSdfDataTable Implements ISDFRateRefService.GetIndexSDF
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexSdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFRateRef.BoDORDAVIOIndexSdfDataTable
        ta.Fill(dt)
        Return dt
    End Function

    Public Sub UpdateCurrencyRateSdf(v_DT As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable) Implements ISDFRateRefService.UpdateCurrencyRateSdf
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyRateSdfTableAdapter
        ta.Connection = GetConnection()
        ' AuditLog gets the incoming table and runs before Update, so the audit call has already
        ' happened if the update then fails.
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        ' The adapter's Update writes each row according to its RowState (insert for Added, update
        ' for Modified, delete for Deleted) and skips Unchanged rows.
        ta.Update(v_DT)
    End Sub

    Public Function GetCurrencyRateByDateRange(v_dtValDay As Date, v_dtLstValDay As Date, v_iSource As Integer) As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable Implements ISDFRateRefService.GetCurrencyRateByDateRange
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyRateSdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable
        ' The adapter query takes the last value day first and the value day second, the reverse
        ' of this method's parameter order. The empty table made above is replaced by the query
        ' result.
        dt = ta.GetDataByDateRange_Source(v_dtLstValDay, v_dtValDay, v_iSource)
        Return dt
    End Function

    Public Function GetCurrencyByDateCommPrice(CurrencyDate As Date, qCommodityCurrID As String, qPriceCurrID As String, v_iSource As Integer) As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable Implements ISDFRateRefService.GetCurrencyByDateCommPrice
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyRateSdfTableAdapter
        Dim dt As New dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable
        ta.Connection = GetConnection()
        ' The result is filtered by one date, both currency ids and the source together.
        dt = ta.GetDataByDateCommPrice_Source(CurrencyDate, qCommodityCurrID, qPriceCurrID, v_iSource)
        Return dt
    End Function

    Public Sub UpdatePriceSDF(v_DT As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable) Implements ISDFRateRefService.UpdatePriceSDF
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        ' Follows the same audit-then-update order as UpdateCurrencyRateSdf, here for price rows.
        ta.Update(v_DT)
    End Sub

    Public Sub DeletePriceByStockCode(StockCode As String) Implements ISDFRateRefService.DeletePriceByStockCode
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        ta.Connection = GetConnection()
        ' Removes the stock code's price rows directly, with no AuditLog call, unlike the
        ' table-based updates in this class.
        ta.DeleteStockCode(StockCode)
    End Sub

    Public Sub UpdateAllStockCode(ProductType As String, StockCode As String, OriginStockCode As String, KeyInBy As String, KeyInDate As Date, StockName As String, Description As String) Implements ISDFRateRefService.UpdateAllStockCode
        Dim ta As New dsSDFRateRefTableAdapters.sp_ChangeStockCodeTableAdapter
        ta.Connection = GetConnection()
        ' The stock-code change runs through a dedicated adapter that receives both the new and
        ' the original code plus product type, name, description and key-in details. The rows it
        ' rewrites are decided by that adapter's command.
        ta.UpdateAllStockCode(ProductType, StockCode, OriginStockCode, KeyInBy, KeyInDate, StockName, Description)
    End Sub

    Public Function GetPriceByStockDateRange(v_strStockCode As String, v_dStartDate As Date, v_dEndDate As Date) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable Implements ISDFRateRefService.GetPriceByStockDateRange
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        ta.Connection = GetConnection()
        ' Filters by stock code and date range only; GetPriceChartDataByStockDateRange adds a
        ' source filter.
        Return ta.GetDataByStockDateRange(v_strStockCode, v_dStartDate, v_dEndDate)
    End Function
    Public Function GetPriceCloseByDateCodeSource(PriceDate As Date, StockCode As String, Source As Integer) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable Implements ISDFRateRefService.GetPriceCloseByDateCodeSource
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dt As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        ta.Connection = GetConnection()
        ' Returns the rows that match date, stock code and source.
        dt = ta.GetDataByDateCodeSource(PriceDate, StockCode, Source)
        Return dt
    End Function
    Public Function GetPriceByStockCode(StockCode As String) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable Implements ISDFRateRefService.GetPriceByStockCode
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dt As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        ta.Connection = GetConnection()
        dt = ta.GetDataByStockCode(StockCode)
        Return dt
    End Function
    Public Function GetPriceByDate(v_dtDate As Date) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable Implements ISDFRateRefService.GetPriceByDate
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dt As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        ta.Connection = GetConnection()
        ' Returns every price row for the date across all sources. The download method uses this
        ' to get the day's existing rows before merging.
        dt = ta.GetDataByDate(v_dtDate)
        Return dt
    End Function
    Public Function UploadPrice(v_DT As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable) As Boolean Implements ISDFRateRefService.UploadPrice
        Dim objSod As New ClassSODEOD
        ' Delegates to ClassSODEOD and passes its Boolean result through unchanged. Both passes of
        ' the download method save their merged tables through here.
        Return objSod.UploadPrice(v_DT)
    End Function

    Public Function GetPriceChartDataByStockDateRange(v_sStockCode As String, v_iSource As Integer, v_dtBeginDate As Date, v_dtEndDate As Date) As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable Implements ISDFRateRefService.GetPriceChartDataByStockDateRange
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        ta.Connection = GetConnection()
        ' The adapter takes the dates before the source, while this method takes the source before
        ' the dates.
        Return ta.GetDataByStockDateRangeSource(v_sStockCode, v_dtBeginDate, v_dtEndDate, v_iSource)
    End Function
    ''' <summary>
    ''' Reads the security master for the stock's StockCycle, then asks for the top-source price on
    ''' the business date that GetBoBizDate derives from that cycle with an offset of -1. It returns
    ''' the first row's Price. A 0.0 result covers a missing security, a missing price row and a
    ''' stored zero price alike.
    ''' </summary>
    Public Function GetClosePrice(v_sStockCode As String) As Double Implements ISDFRateRefService.GetClosePrice
        Dim dtMaster As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim taMaster As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        taMaster.Connection = GetConnection()
        dtMaster = taMaster.GetDataByStockCode(v_sStockCode)
        Dim dtPrice As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim taPrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        taPrice.Connection = GetConnection()
        ' dtMaster(0) requires the code to exist in the security master; an unknown code returns 0.
        If dtMaster.Rows.Count = 0 Then
            Return 0.0
        End If
        dtPrice = taPrice.GetDataByDateCodeTopSource(GetBoBizDate(dtMaster(0).StockCycle, -1), v_sStockCode)
        If dtPrice.Rows.Count > 0 Then
            Return dtPrice(0).Price
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Downloads equity prices for one market and date in up to two passes and saves each pass
    ''' through UploadPrice. The first pass is a GET for the whole market. The second pass, for
    ''' markets other than MY, POSTs the ISINs of the country's master securities that the first
    ''' response did not return. Each returned price either updates the matching Source 1 row for
    ''' the date or is added as a new row.
    ''' </summary>
    Public Function DownloadEqtPriceFromFendarenApi(priceDate As Date, countryCode As String) As Boolean Implements ISDFRateRefService.DownloadEqtPriceFromFendarenApi
        Try

            Dim dtMaster As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
            Dim stockexcg = countryCode
            Dim stkpricedate = priceDate
            Dim taMaster As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
            taMaster.Connection = GetConnection()
            Dim passedissue As New List(Of String)
            ' All EQT securities are loaded once. The full list validates codes in the first pass,
            ' and the country subset drives the ISIN fallback; that subset query is only evaluated
            ' when the fallback uses it.
            dtMaster = taMaster.GetDataByProductType("EQT")
            'Showing stock which is available for selected market location
            Dim dtMaster_FilterCountryCode = dtMaster.Where(Function(x) x.qCountryID.Equals(stockexcg))
            ' The base URL comes from app settings. If the key is missing, New Uri throws, and the
            ' catch block logs and reports it like any other failure.
            Dim urlstring = System.Configuration.ConfigurationManager.AppSettings.Item("PRILEDORFendarenWebApi-Url")
            Using client As New HttpClient
                client.BaseAddress = New Uri(urlstring)
                client.DefaultRequestHeaders.Accept.Add(New System.Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))
                ' The path is relative to BaseAddress. For example, country SG gives
                ' StockPrice/StockPrice_GetPrice/SG/ followed by the yyyy-MM-dd date. If the base
                ' URL does not end with a slash, its last path segment is replaced rather than
                ' kept.
                Dim subUrl = "StockPrice/StockPrice_GetPrice/" & stockexcg & "/" & stkpricedate.ToString("yyyy-MM-dd")
                ' .Result blocks the service thread until the response arrives. A transport
                ' failure surfaces as an AggregateException, and the catch block then reports its
                ' inner exception text.
                Dim response As HttpResponseMessage = client.GetAsync(subUrl).Result
                If response.IsSuccessStatusCode Then
                    Dim stockPrices As List(Of FendarenAPI_StockPriceData) = JsonConvert.DeserializeObject(Of List(Of FendarenAPI_StockPriceData))(response.Content.ReadAsStringAsync().Result)
                    Dim source As String = "Fendaren"
                    ' KeyInBy is the caller's identity when a security context exists, otherwise
                    ' the literal "Fendaren".
                    If ServiceSecurityContext.Current Is Nothing = False Then
                        source = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    End If

                    ' Every stored row for the date, from all sources, is loaded into the table
                    ' that is later uploaded. Rows from other sources travel with it untouched.
                    Dim DTPriceSDF As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable = GetPriceByDate(stkpricedate)
                    ' The Source 1 rows are captured as an array once, before the loop. A row
                    ' added during this loop is not in the array, so a code repeated in the
                    ' response is added twice rather than updated.
                    Dim dtPriceRows_autoportfolio() As dsSDFRateRef.aaDORDAVIOPriceSdfRow = DTPriceSDF.Select("Source = 1")
                    For Each stockPriceData In stockPrices

                        Dim drPriceSDF As dsSDFRateRef.aaDORDAVIOPriceSdfRow = DTPriceSDF.NewaaDORDAVIOPriceSdfRow

                        drPriceSDF.PriceDate = stkpricedate
                        ' Which value becomes qStockCode depends on the market: stockCode for MY,
                        ' IsinCode for every other market. The master check and the existing-row
                        ' lookup below both compare against that chosen value.
                        If stockexcg.Equals("MY") Then
                            drPriceSDF.qStockCode = stockPriceData.stockCode
                        Else
                            drPriceSDF.qStockCode = stockPriceData.IsinCode
                        End If
                        ' A code that does not exist in the EQT master for this country is skipped
                        ' with no error. It is also not added to passedissue, so it can be
                        ' requested again by the ISIN fallback.
                        If dtMaster.Any(Function(x) x.qStockCode = drPriceSDF.qStockCode AndAlso x.qCountryID = stockexcg) Then
                            ' Check existing stock code for insert or update to existing price data.
                            passedissue.Add(drPriceSDF.qStockCode)
                            drPriceSDF.Source = 1
                            drPriceSDF.Price = stockPriceData.lastPrice
                            drPriceSDF.Del = 0
                            drPriceSDF.YTM = 0
                            drPriceSDF.Sequence = 0
                            drPriceSDF.KeyInDate = Now
                            drPriceSDF.KeyInBy = source
                            ' SingleOrDefault throws if the date already has more than one Source
                            ' 1 row for the code. The catch block reports that like any other
                            ' failure.
                            Dim drPriceSDFfind As dsSDFRateRef.aaDORDAVIOPriceSdfRow = dtPriceRows_autoportfolio.SingleOrDefault(Function(x) x.PriceDate = stkpricedate AndAlso x.qStockCode = drPriceSDF.qStockCode AndAlso x.Source = 1)
                            ' A match is updated in place, which marks it Modified, and the
                            ' freshly built row is then discarded. Without a match, the new row is
                            ' added and stays Added for the upload.
                            If drPriceSDFfind Is Nothing = False Then
                                drPriceSDFfind.qStockCode = drPriceSDF.qStockCode
                                drPriceSDFfind.Source = 1
                                drPriceSDFfind.Price = stockPriceData.lastPrice
                                drPriceSDFfind.Del = 0
                                drPriceSDFfind.YTM = 0
                                drPriceSDFfind.Sequence = 0
                                drPriceSDFfind.KeyInDate = Now
                                drPriceSDFfind.KeyInBy = source
                            Else
                                DTPriceSDF.Rows.Add(drPriceSDF)
                            End If
                        End If

                    Next
                    ' The first pass is saved before any fallback request is made. If the fallback
                    ' then fails, this upload has already been handed to UploadPrice.
                    UploadPrice(DTPriceSDF)
                Else
                    Dim contentString = response.Content.ReadAsStringAsync().Result
                    ' The response body goes into the message. The catch block then logs this
                    ' exception and wraps it again with the market and date.
                    Throw New Exception("Failed when download Price : " & contentString)
                End If

                ' MY codes are not ISINs, so the ISIN fallback runs only for other markets.
                If stockexcg.Equals("MY") = False Then


                    ' For example, if the SG master holds A, B and C and the first response
                    ' returned A and B, passedissue is {A, B}. The filter leaves only C, and the
                    ' POST asks for C alone. This comparison ignores case.
                    Dim filterstock = dtMaster_FilterCountryCode.Where(Function(x) passedissue.Any(Function(y) y.Equals(x.qStockCode, StringComparison.OrdinalIgnoreCase)) = False)
                    If filterstock.Count > 0 Then
                        Dim listdata As New List(Of PriceByIsinList)
                        For Each eachstk In filterstock
                            Dim reqdatapricebyisin As New PriceByIsinList
                            reqdatapricebyisin.qCountryId = stockexcg
                            reqdatapricebyisin.isin = eachstk.qStockCode
                            listdata.Add(reqdatapricebyisin)
                        Next

                        Dim serialized = JsonConvert.SerializeObject(listdata)
                        Dim subUrlByisin = "StockPrice/StockPrice_GetStockPriceByIsinList/" & stkpricedate.ToString("yyyy-MM-dd")
                        ' The body is the JSON-serialized list of country and ISIN pairs, sent as
                        ' UTF-8 application/json. The date goes in the URL path.
                        Dim responseByIsin As HttpResponseMessage = client.PostAsync(subUrlByisin, New StringContent(serialized, Encoding.UTF8, "application/json")).Result
                        ' A failed fallback request throws, as a failed first request does.
                        If responseByIsin.IsSuccessStatusCode Then
                            Dim stockPricesByisin As List(Of FendarenAPI_StockPriceData) = JsonConvert.DeserializeObject(Of List(Of FendarenAPI_StockPriceData))(responseByIsin.Content.ReadAsStringAsync().Result)
                            Dim source As String = "Fendaren"
                            If ServiceSecurityContext.Current Is Nothing = False Then
                                source = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            End If

                            ' The day's prices are reloaded from the database instead of reusing
                            ' the first pass's table. This pass therefore builds its own table and
                            ' upload.
                            Dim DTPriceSDF As dsSDFRateRef.aaDORDAVIOPriceSdfDataTable = GetPriceByDate(stkpricedate)
                            Dim dtPriceRows_autoportfolio() As dsSDFRateRef.aaDORDAVIOPriceSdfRow = DTPriceSDF.Select("Source = 1")
                            ' Unlike the first pass, the returned rows are not checked against the
                            ' security master, and the code is always taken from IsinCode.
                            For Each stockPriceData In stockPricesByisin

                                Dim drPriceSDF As dsSDFRateRef.aaDORDAVIOPriceSdfRow = DTPriceSDF.NewaaDORDAVIOPriceSdfRow

                                drPriceSDF.PriceDate = stkpricedate
                                drPriceSDF.qStockCode = stockPriceData.IsinCode
                                ' Check existing stock code for insert or update to existing price data.
                                drPriceSDF.Source = 1
                                drPriceSDF.Price = stockPriceData.lastPrice
                                drPriceSDF.Del = 0
                                drPriceSDF.YTM = 0
                                drPriceSDF.Sequence = 0
                                drPriceSDF.KeyInDate = Now
                                drPriceSDF.KeyInBy = source
                                Dim drPriceSDFfind As dsSDFRateRef.aaDORDAVIOPriceSdfRow = dtPriceRows_autoportfolio.SingleOrDefault(Function(x) x.PriceDate = stkpricedate AndAlso x.qStockCode = drPriceSDF.qStockCode AndAlso x.Source = 1)
                                If drPriceSDFfind Is Nothing = False Then
                                    drPriceSDFfind.qStockCode = drPriceSDF.qStockCode
                                    drPriceSDFfind.Source = 1
                                    drPriceSDFfind.Price = stockPriceData.lastPrice
                                    drPriceSDFfind.Del = 0
                                    drPriceSDFfind.YTM = 0
                                    drPriceSDFfind.Sequence = 0
                                    drPriceSDFfind.KeyInDate = Now
                                    drPriceSDFfind.KeyInBy = source
                                Else
                                    DTPriceSDF.Rows.Add(drPriceSDF)
                                End If
                            Next
                            UploadPrice(DTPriceSDF)
                        Else
                            Dim contentStringByIsin = responseByIsin.Content.ReadAsStringAsync().Result
                            Throw New Exception("Failed when download Price by ISIN : " & contentStringByIsin)
                        End If
                    End If
                End If
                ' True is the only value this method returns. Every failure leaves through the
                ' exception thrown in the catch block.
                Return True
            End Using
        Catch ex As Exception
            ' The exception is written to the local log with the market and date before being
            ' rethrown, so the details are kept even if the caller discards the error.
            WriteExceptionLogToLocalDB(ex, "SDFRateRefService.DownloadEqtPriceFromFendarenApi:stockExchangeCountry=" & countryCode & ", priceDate" & priceDate.ToString("yyyy-MM-dd"))
            Dim errMsg = ex.Message
            ' When an inner exception exists, its full ToString text, stack trace included,
            ' replaces the outer message in what the caller receives.
            If ex.InnerException Is Nothing = False Then
                errMsg = ex.InnerException.ToString()
            End If
            Throw New Exception("DownloadEqtPriceFromFendarenApi:stockExchange:" & countryCode & ", priceDate:" & priceDate.ToString("yyyy-MM-dd") & ": " & Environment.NewLine & errMsg)
        End Try
    End Function

    ''' <summary>
    ''' The method is Private but still callable by service clients, because it implements the
    ''' interface member.
    ''' </summary>
    Private Function GetBenchMarkRate(v_dtDate As Date, v_sBenchMark As String) As dsSDFRateRef.paaDORDAVIOFloatIndexRateSDFSelectDataTable Implements ISDFRateRefService.GetBenchMarkRate
        Dim ta As New dsSDFRateRefTableAdapters.paaDORDAVIOFloatIndexRateSDFSelectTableAdapter
        ta.Connection = GetConnection()
        Return ta.GetData(v_dtDate, v_sBenchMark)
    End Function

    Private Sub UpdateBenchMarkRate(v_dtDate As Date, v_sBenchMark As String, v_DT As dsSDFRateRef.paaDORDAVIOFloatIndexRateSDFSelectDataTable) Implements ISDFRateRefService.UpdateBenchMarkRate
        Dim ta As New dsSDFRateRefTableAdapters.paaDORDAVIOFloatIndexRateSDFSelectTableAdapter
        Dim strTenor As String
        Dim dBIDpercent As Double
        Dim dOffer As Double

        ' The connection is assigned inside the scope, so the delete and the inserts run under the
        ' same one-minute transaction. If any insert throws, Complete is never reached and the
        ' delete is rolled back with the inserts.
        Using ts As New TransactionScope(TransactionScopeOption.Required, New TimeSpan(0, 1, 0))
            ta.Connection = GetConnection()
            ' This is a full replace for the date and benchmark. Every row in v_DT that is not
            ' Deleted is inserted, and an empty table leaves no rates for that date.
            ta.DeleteByDateIndex(v_dtDate, v_sBenchMark)
            For i = 0 To v_DT.Rows.Count - 1
                ' Deleted rows are skipped because their current values can no longer be read.
                If v_DT(i).RowState <> DataRowState.Deleted Then
                strTenor = v_DT(i).t
                dBIDpercent = v_DT(i).Bid
                dOffer = v_DT(i).Offer
                ' Reading PrimaryIdentity requires a service security context; this method has no
                ' fallback name when none exists.
                ta.InsertRate(v_dtDate, v_sBenchMark, strTenor, dBIDpercent, dOffer, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                End If
            Next
            ' Complete is reached only after every insert has succeeded, and the commit happens
            ' when the Using block ends.
            ts.Complete()
        End Using
    End Sub

    Function GetSpecialIndexSdf() As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable Implements ISDFRateRefService.GetSpecialIndexSdf
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOSpecialIndexSdfTableAdapter
        Dim DT As New dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetData()
        Return DT
    End Function

    Sub DeleteSpIndex(v_sIndex As String) Implements ISDFRateRefService.DeleteSpIndex
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOSpecialIndexSdfTableAdapter
        ta.Connection = GetConnection()
        ' A delete is audited by action and key only, with no table, before the rows for the
        ' benchmark are removed.
        AuditLog(ClassAudit.Category.Setting, ta, v_sAction:="DELETE", DTOLD:=Nothing, v_sKey:={v_sIndex})
        ta.DeleteDataByBenchmark(v_sIndex)
    End Sub
    Sub UpdateSpecialIndexSdf(v_DT As dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable) Implements ISDFRateRefService.UpdateSpecialIndexSdf
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOSpecialIndexSdfTableAdapter
        ta.Connection = GetConnection()
        ' The whole incoming table is audited once, before any row is written.
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        For i = 0 To v_DT.Rows.Count - 1
            ' Unchanged rows are skipped. Deleted rows match neither branch below either, so
            ' removals have to go through DeleteSpIndex.
            If v_DT(i).RowState <> DataRowState.Unchanged Then
                If v_DT(i).RowState = DataRowState.Added Then
                    ' New rows are inserted column by column from the row's current values instead
                    ' of through the adapter's batch Update.
                    ta.Insert(v_DT(i).qIndexBenchmark, v_DT(i).qIndexType, v_DT(i).InceptionDate, v_DT(i).FinancialYearEnd, v_DT(i).BenchmarkPlus, v_DT(i).RoundDec, v_DT(i).SubIndexA, v_DT(i).RateA, v_DT(i).SubIndexB, v_DT(i).RateB, v_DT(i).SubIndexC, v_DT(i).RateC, v_DT(i).KeyInDate, v_DT(i).KeyInBy)
                ElseIf v_DT(i).RowState = DataRowState.Modified Then
                    ' Modified rows go through Update one row at a time, so each row is sent on
                    ' its own.
                    ta.Update(v_DT(i))
                End If
            End If
        Next
    End Sub
    Public Sub UpdateIndicesOrRate(v_DT As DataTable, v_sIndex As String) Implements ISDFRateRefService.UpdateIndicesOrRate
        Dim objIndex As New ClassIndex
        ' Writing indices or rates from an untyped table is delegated to ClassIndex, keyed by the
        ' index name.
        objIndex.UpdateIndicesOrRate(v_DT, v_sIndex)
    End Sub

    Public Function GetIndexByDate(v_sIndex As String, v_dtStartdate As Date, v_dtEnddate As Date) As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable Implements ISDFRateRefService.GetIndexByDate
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
        Dim dt As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        ta.Connection = GetConnection()
        ' The adapter takes the start date and end date before the index, the reverse of this
        ' method's parameter order.
        dt = ta.GetDataByDateRange(v_dtStartdate, v_dtEnddate, v_sIndex)
        Return dt
    End Function
    Public Sub UpdateIndexTrn(v_DT As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable) Implements ISDFRateRefService.UpdateIndexTrn
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
        ta.Connection = GetConnection()
        ' Uses the same row-by-row pattern as UpdateSpecialIndexSdf, but with no AuditLog call.
        ' Deleted rows are never written.
        For i = 0 To v_DT.Rows.Count - 1
            If v_DT(i).RowState <> DataRowState.Unchanged Then
                If v_DT(i).RowState = DataRowState.Added Then
                    ta.Insert(v_DT(i).ValueDate, v_DT(i).qIndexBenchmark, v_DT(i).Indices, v_DT(i).Weight)
                ElseIf v_DT(i).RowState = DataRowState.Modified Then
                    ta.Update(v_DT(i))
                End If
            End If
        Next
    End Sub
    Public Sub GenSpeicalIndexByBatch(v_DT As DataTable) Implements ISDFRateRefService.GenSpeicalIndexByBatch
        Dim objIndex As New ClassIndex
        ' Batch generation is handled entirely by ClassIndex; this method adds nothing.
        objIndex.GenSpeicalIndexByBatch(v_DT)

    End Sub
    Public Function GetMaxIndexDate(v_sIndex As String, v_dtValDate As Date) As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable Implements ISDFRateRefService.GetMaxIndexDate
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
        Dim dt As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        ta.Connection = GetConnection()
        ' The query takes the valuation date first and the index second.
        dt = ta.GetDataByMaxDate(v_dtValDate, v_sIndex)
        Return dt
    End Function
    Public Function GetIndexReturn(v_dtBaseDate As Date, v_dtEndDate As Date, v_sIndex As String, v_sReturnType As String) As DataTable Implements ISDFRateRefService.GetIndexReturn
        Dim dtReturn As New DataTable
        Dim ta As New ClassIndex
        ' Return calculation is done by ClassIndex and returned as an untyped table.
        dtReturn = ta.GetIndexReturn(v_dtBaseDate, v_dtEndDate, v_sIndex, v_sReturnType)
        Return dtReturn
    End Function
    Public Function GetLastUploadIndexDate(v_dtValueDate As Date) As dsSDFRateRef.pBoDORDAVIOIndexTrnGetLastUploadDateDataTable Implements ISDFRateRefService.GetLastUploadIndexDate
        Dim ta As New dsSDFRateRefTableAdapters.pBoDORDAVIOIndexTrnGetLastUploadDateTableAdapter
        Dim dt As New dsSDFRateRef.pBoDORDAVIOIndexTrnGetLastUploadDateDataTable
        ta.Connection = GetConnection()
        dt = ta.GetData(v_dtValueDate)
        Return dt
    End Function
    Public Function GetPivotIndexData(v_dtStartDate As Date, v_dtEndDate As Date, v_sBMList As String, v_sBMColList As String, v_sBMType As String) As dsSDFRateRef.spGetPivotBenchmarkDataDataTable Implements ISDFRateRefService.GetPivotIndexData
        Dim ta As New dsSDFRateRefTableAdapters.spGetPivotBenchmarkDataTableAdapter
        Dim DT As New dsSDFRateRef.spGetPivotBenchmarkDataDataTable
        ta.Connection = GetConnection()
        ' The benchmark list, column list and type are passed through as single strings. This
        ' method does no splitting or checking of them.
        DT = ta.GetData(v_dtStartDate, v_dtEndDate, v_sBMList, v_sBMColList, v_sBMType)
        Return DT
    End Function
    Public Function GetIndexType() As dsSDFRateRef.aaDORDAVIOIndexTypeSdfDataTable Implements ISDFRateRefService.GetIndexType
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOIndexTypeSdfTableAdapter
        Dim DT As New dsSDFRateRef.aaDORDAVIOIndexTypeSdfDataTable
        ta.Connection = GetConnection()
        DT = ta.GetData()
        Return DT
    End Function
    Public Function GetSpIndexRate(v_sIndex As String, v_dtStartDate As Date, v_dtEndDate As Date) As dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnDataTable Implements ISDFRateRefService.GetSpIndexRate
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOSpIndexIntRateTrnTableAdapter
        Dim DT As New dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnDataTable
        ta.Connection = GetConnection()
        ' The index comes before the dates here, unlike GetIndexByDate.
        DT = ta.GetDataByDateNBenchmark(v_sIndex, v_dtStartDate, v_dtEndDate)
        Return DT
    End Function


    Sub UpdateCurrencyPairSdf(v_DT As dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable) Implements ISDFRateRefService.UpdateCurrencyPairSdf
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyPairSdfTableAdapter
        ta.Connection = GetConnection()
        ' Follows the audit-then-update order used for the other setting tables.
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        ta.Update(v_DT)
    End Sub

    Sub DeleteCurrencyPairSdf(v_sCurrencyPair As String) Implements ISDFRateRefService.DeleteCurrencyPairSdf
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyPairSdfTableAdapter
        ta.Connection = GetConnection()
        ' Audited as a DELETE keyed by the currency pair, with no table, before the rows are
        ' removed.
        AuditLog(ClassAudit.Category.Setting, ta, v_sAction:="DELETE", DTOLD:=Nothing, v_sKey:={v_sCurrencyPair})
        ta.DeleteDataByCurrencyPair(v_sCurrencyPair)
    End Sub

    Public Function GetCurrencyPairDetails(v_sCurrencyPair As String) As dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable Implements ISDFRateRefService.GetCurrencyPairDetails
        Dim DT As New dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyPairSdfTableAdapter
        ta.Connection = GetConnection()
        DT = ta.GetDataByCurrencyPair(v_sCurrencyPair)
        Return DT
    End Function

    Public Function GetIndexbyCategory(v_iCategory As Integer) As dsSDFRateRef.aaDORDAVIOIndexTypeSdfDataTable Implements ISDFRateRefService.GetIndexbyCategory
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOIndexTypeSdfTableAdapter
        ta.Connection = GetConnection()
        Dim DT As New dsSDFRateRef.aaDORDAVIOIndexTypeSdfDataTable
        ' Returns only the index types in the given category.
        DT = ta.GetDataByCategory(v_iCategory)
        Return DT
    End Function
    Public Function GetBenchmark() As dsSDFRateRef.aaDORDAVIOBenchmarkSdfDataTable Implements ISDFRateRefService.GetBenchmark
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIOBenchmarkSdfTableAdapter
        ta.Connection = GetConnection()
        Dim DT As New dsSDFRateRef.aaDORDAVIOBenchmarkSdfDataTable
        DT = ta.GetData()
        Return DT
    End Function

    Function GetSelectedBenchmarkRate(v_qBenchmarkCode As String, v_dtStart As Date, v_dtEnd As Date) As dsSDFRateRef.aaDORDAVIORateBenchmarkSdfDataTable Implements ISDFRateRefService.GetSelectedBenchmarkRate
        Dim DT As New dsSDFRateRef.aaDORDAVIORateBenchmarkSdfDataTable
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIORateBenchmarkSdfTableAdapter
        ta.Connection = GetConnection()
        ' Returns the benchmark's rates between the start and end dates.
        DT = ta.GetDataByBenchmarkCode(v_qBenchmarkCode, v_dtStart, v_dtEnd)
        Return DT
    End Function

    Sub UpdateaaDORDAVIORateBenchmarkSdf(v_DT As dsSDFRateRef.aaDORDAVIORateBenchmarkSdfDataTable) Implements ISDFRateRefService.UpdateaaDORDAVIORateBenchmarkSdf
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIORateBenchmarkSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        ' Added, modified and deleted benchmark rate rows are all applied by this one Update call.
        ta.Update(v_DT)
    End Sub
    Sub DeleteBenchmarkRate(v_sBenchmarkCode As String, v_dtdate As Date) Implements ISDFRateRefService.DeleteBenchmarkRate
        Dim ta As New dsSDFRateRefTableAdapters.aaDORDAVIORateBenchmarkSdfTableAdapter
        ta.Connection = GetConnection()
        ' The audit key combines the benchmark code and the date, matching the two values the
        ' delete uses.
        AuditLog(ClassAudit.Category.Setting, ta, v_sAction:="DELETE", DTOLD:=Nothing, v_sKey:={v_sBenchmarkCode, v_dtdate})
        ta.DeleteDataByBenchMarkandDate(v_sBenchmarkCode, v_dtdate)
    End Sub

    Sub UpdateBoDORDAVIOIndexBasketDefSdf(v_DT As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable) Implements ISDFRateRefService.UpdateBoDORDAVIOIndexBasketDefSdf
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexBasketDefSdfTableAdapter
        ta.Connection = GetConnection()
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        ' Basket rows follow the same audit-then-update order; SaveIndexBasket offers a separate
        ' path through ClassIndex.
        ta.Update(v_DT)
    End Sub

    Function GetIndexBasketByValueDateNIndex(v_dtValueDate As Date, v_sIndex As String) As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable Implements ISDFRateRefService.GetIndexBasketByValueDateNIndex
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexBasketDefSdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable
        ' Filtered by value date and index.
        dt = ta.GetDataByValueDateNIndex(v_dtValueDate, v_sIndex)
        Return dt
    End Function
    Function SaveIndexBasket(v_DTInsert As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable, v_dtValueDate As Date, v_sIndexBenchmark As String, v_bNew As Boolean) As Boolean Implements ISDFRateRefService.SaveIndexBasket
        Dim objIndex As New ClassIndex
        ' Saving is delegated to ClassIndex, and v_bNew is passed through unchanged to tell it
        ' whether the basket is new.
        Return objIndex.SaveIndexBasket(v_DTInsert, v_dtValueDate, v_sIndexBenchmark, v_bNew)

    End Function

    Function GetBoDORDAVIOIndexBasketDefSdfByStockCode(v_sStockCode As String) As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable Implements ISDFRateRefService.GetBoDORDAVIOIndexBasketDefSdfByStockCode
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexBasketDefSdfTableAdapter
        ta.Connection = GetConnection()
        Dim dt As New dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable
        dt = ta.GetDataByStockCode(v_sStockCode)
        Return dt
    End Function
    Public Function GetBoDORDAVIOIndexBasketDefSdfTotalWeightByIntSectorBenchmark(v_sBenchmark As String, v_iIntSector As Integer) As Double Implements ISDFRateRefService.GetBoDORDAVIOIndexBasketDefSdfTotalWeightByIntSectorBenchmark
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexBasketDefSdfTableAdapter
        ta.Connection = GetConnection()
        Dim DPWeight As Double
        ' A single total weight comes back from the adapter for the benchmark and the integer
        ' sector code.
        DPWeight = ta.GetTotalWeightByIntSectorBenchmark(v_sBenchmark, v_iIntSector)
        Return DPWeight
    End Function
    Public Function GetBoDORDAVIOIndexBasketDefSdfTotalWeightByKLSESectorBenchmark(v_sBenchmark As String, v_sKLSESector As Integer) As Double Implements ISDFRateRefService.GetBoDORDAVIOIndexBasketDefSdfTotalWeightByKLSESectorBenchmark
        Dim ta As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexBasketDefSdfTableAdapter
        ta.Connection = GetConnection()
        Dim DPWeight As Double
        ' Works like the method above but filters on the other sector code, which is typed Integer
        ' here.
        DPWeight = ta.GetTotalWeightByKLSESectorBenchmark(v_sBenchmark, v_sKLSESector)
        Return DPWeight
    End Function
    Function GetGSTGAFByDate(v_StartDate As Date, v_EndDate As Date, v_COID As String) As DsProGenGST.sp_GenerateGSTGAFDataTable Implements ISDFRateRefService.GetGSTGAFByDate
        Dim ta As New DsProGenGSTTableAdapters.sp_GenerateGSTGAFTableAdapter
        Dim dt As New DsProGenGST.sp_GenerateGSTGAFDataTable
        ta.Connection = GetConnection()
        ' Returns the GAF rows for the date range and the company id passed in.
        dt = ta.GetData(v_StartDate, v_EndDate, v_COID)
        Return dt
    End Function
    Sub DeleteGSTGAF(v_EndDate As Date) Implements ISDFRateRefService.DeleteGSTGAF
        Dim ta As New DsProGenGSTTableAdapters.BoAAAGSTGAFTrnTableAdapter
        ta.Connection = GetConnection()
        Dim objGST As New ClassGST
        ' The deletion is done by ClassGST and keyed only by the end date.
        objGST.DeleteGAFTrn(v_EndDate)
    End Sub
    Sub UpdateBoAAAGSTGAFTrn(v_DT As DsProGenGST.BoAAAGSTGAFTrnDataTable) Implements ISDFRateRefService.UpdateBoAAAGSTGAFTrn
        Dim ta As New DsProGenGSTTableAdapters.BoAAAGSTGAFTrnTableAdapter
        ta.Connection = GetConnection()
        AuditLog(ClassAudit.Category.Setting, ta, DTOLD:=v_DT)
        ' The whole table is audited before its changed rows are written.
        ta.Update(v_DT)
    End Sub
End Class
End Namespace
