' Exercises the batch, pricing, valuation and accounting services through one shared service host.
' Each test seeds answer rows with Give, opens a client with Channel(Of T) and makes one call
' inside AssertSends. AssertSends matches the given regular expressions against the recorded
' statement text, which carries the bound parameter values. The tests treat its result as the
' call's error text, Nothing when the call succeeded. Sql.Statements keeps every statement sent,
' so a test that calls twice counts it first and inspects only what follows. The last tests call
' the valuation, file, index and umbrella fund classes directly, reaching private members by
' reflection.
Imports System.Reflection

''' <summary>SOD/EOD, roll-forward, revaluation, prices, FX, indices, GST, unit pricing, umbrella funds, fees, journals, performance.</summary>
<Collection("Service")>
Public Class BatchAndPricingTests
    ''' <summary>
    ''' One fixture instance is shared by every test class in the Service collection, and xUnit does
    ''' not run tests of one collection in parallel, so seeded rows can't leak between concurrent
    ''' tests.
    ''' </summary>
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        ' xUnit builds a new instance of this class for each test while the fixture lives on, so
        ' rows given by an earlier test are cleared here before this test seeds its own.
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SDFSODEOD_GetMaxCycleSeq_AnswersTheLastStepOfEachCycle()
        Dim iCycle1, iCycle2 As Integer
        ' Columns and values are pipe-separated, one string per row; the service hands MaxSeq1 and
        ' MaxSeq2 of this row back through the two ByRef arguments, 7 and 9.
        r_Host.Give("MaxCycleSeq", "MaxSeq1|MaxSeq2", "7|9")
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFSODEODService)("SDFSODEODService"), Sub(c) c.GetMaxCycleSeq(iCycle1, iCycle2), "^SELECT MaxCycleSeq\.\*\s+FROM\s+MaxCycleSeq"))
        Assert.Equal(7, iCycle1)
        Assert.Equal(9, iCycle2)
    End Sub

    <Fact>
    Public Sub SDFSODEOD_CheckNAV_RunsspBoNAVCheckForTheCaller()
        Dim DT As DataTable = Nothing
        ' Dates appear in the recorded parameters as yyyy-MM-dd HH:mm:ss, and UserID is tester
        ' although CheckNAV takes no user argument, so it comes from the caller of the channel.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFSODEODService)("SDFSODEODService"), Sub(c) DT = c.CheckNAV(#2024-03-29#, #2024-03-28#, "%%"),
            "^dbo\.sp_BoNAVCheck @ValueDate='2024-03-29 00:00:00', @LstValueDate='2024-03-28 00:00:00', @FundCode='%%'.*@UserID='tester'"))
        ' Nothing was given for sp_BoNAVCheck, so the check is only that an empty table comes back
        ' rather than Nothing.
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub Processing_RollTrialBalance_RunsspRollTBOnAllFundsForTheCaller()
        ' "ALL" rolls every fund: the pattern %% in fund group 0.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.RollTrialBalance(#2024-03-29#, "ALL", False),
            "^dbo\.spRollTB @StartDate='2024-03-29 00:00:00', @FundCode='%%', @FundGrp=0,.*@UserID='tester'"))
    End Sub

    <Fact>
    Public Sub Processing_EQTRevaluation_ValuesTheBusinessDate_WarnsOfAMissingPrice_AbortsOnAFailedOne()
        Dim sWarning As String = ""
        ' This cycle row makes 29 Mar the business date: EQTRevaluation is passed 1 Mar for both
        ' dates, yet the valuation procedure runs with CurrDate 29 Mar for cycle 1.
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "1|2024-03-29|2024-03-28|2024-03-27")
        ' A PassFlag of 1 lets the valuation go on and turns the row's stock code and Message into
        ' the warning returned through sWarning.
        r_Host.Give("sp_EodPriceCheck", "qStockCode|PassFlag|Message", "STK1|1|use Last Available Price")
        Dim r_Channel = r_Host.Channel(Of IProcessingService)("ProcessingService")
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) c.EQTRevaluation(1, 1, #2024-03-01#, #2024-03-01#, sWarning, "F1", "%%"),
            "FROM\s+_aaDORDAVIOCycleSdf\s+WHERE\s+\(\[qCycle\] = @Cycle\) @Cycle=1",
            "^dbo\.sp_EodValMethod_Main @Cycle=1, @CurrDate='2024-03-29 00:00:00', @PriceType=1, @FundCode='F1'.*@ProductType='EQT'"))
        ' Only the start and end of the warning are checked, leaving the date between them to the
        ' service's own formatting.
        Assert.StartsWith("STK1 has No Price on ", sWarning)
        Assert.EndsWith(", use Last Available Price", sWarning)
        ' A price the check fails aborts the valuation before it runs.
        r_Host.Give("sp_EodPriceCheck", "qStockCode|PassFlag|Message", "STK1|0|No quote")
        ' Counting the statements before the second call lets the final check look only at what
        ' that call sent, not at the first call's valuation statement.
        Dim iFrom As Integer = r_Host.Sql.Statements.Length
        ' No Assert.Null here: the abort comes back as the error text, which must name the stock
        ' that failed the price check.
        Dim sStopped As String = r_Host.AssertSends(r_Channel, Sub(c) c.EQTRevaluation(1, 1, #2024-03-01#, #2024-03-01#, sWarning, "F1", "%%"), "^dbo\.sp_EodPriceCheck")
        Assert.Contains("Process Aborted! Unable to Get Price on ", sStopped)
        Assert.Contains(" StockCode STK1", sStopped)
        ' The price check runs, but the valuation procedure is never sent after a PassFlag of 0.
        Assert.DoesNotContain(r_Host.Sql.Statements.Skip(iFrom), Function(s) s.Contains("sp_EodValMethod_Main"))
    End Sub

    <Fact>
    Public Sub Processing_BondReDiminution_RunsEachWeekdayOfTheRange_ThenTheBusinessDate()
        r_Host.Give("_Setting", "S_Name|S_Value", "CshBndDimAgencyRating|True")
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "1|2024-04-02|2024-04-01|2024-03-29")
        ' Each row answers one sp_GetWeekDays lookup, a begin date and a day offset giving a
        ' weekday; they cover the steps the service takes over 27 to 29 Mar.
        r_Host.Give("sp_GetWeekDays", "BeginDate|NoOfDay|WeekDays", "2024-03-28|-1|2024-03-27", "2024-03-27|1|2024-03-28", "2024-03-28|1|2024-03-29", "2024-03-29|1|2024-04-01")
        ' {0} is the valuation date and {1} the HstFlag: 0 for each weekday of the 27 to 29 Mar
        ' range, 1 for the business date 2 Apr taken from the cycle row.
        Dim sDim As String = "^dbo\.pvBoDORDAVIOPositionMstHstGetBndHoldingSelect @Cycle=1, @ValDate='{0} 00:00:00', @HstFlag={1}, @FundCode='F1'"
        ' The three range days are listed first and the business date last, matching the test's
        ' name.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.BondReDiminution(1, 2, #2024-03-27#, #2024-03-29#, "F1", "%%", False),
            String.Format(sDim, "2024-03-27", 0), String.Format(sDim, "2024-03-28", 0), String.Format(sDim, "2024-03-29", 0), String.Format(sDim, "2024-04-02", 1)))
    End Sub

    <Fact>
    Public Sub Processing_GenerateBndCoupon_RollsAZeroCouponHoldingsDates_AndAnswersTheResult()
        Dim sMsg As String = "", sErr As String = ""
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "1|2024-04-01|2024-03-29|2024-03-28")
        ' GenerateBndCoupon is given 29 Mar; this row steps back one weekday to 28 Mar, the
        ' HistoryDate on which the holding is read in the first pattern.
        r_Host.Give("sp_GetWeekDays", "BeginDate|NoOfDay|WeekDays", "2024-03-29|-1|2024-03-28")
        ' Holding and master are read on the weekday before the NCD date; a zero coupon only rolls LCD and NCD.
        r_Host.Give("pvBoDORDAVIOPositionMstHstGetBNDHoldingforCoupon", New DsProGenBo.pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable,
            "HistoryDate|qMasterID|qFundCode|Coupon|BndSecNCD", "2024-03-28|M1|F1|0|2024-09-30")
        r_Host.Give("pBoDORDAVIOPositionMstHstSelectbyMstFlagStatusHistoryDtProductType", New DsProGenBo.BoDORDAVIOPositionMstHstDataTable,
            "HistoryDate|qMasterID|qMasterFlag|Status|LCD|NCD", "2024-03-28|M1|0|A|2023-09-29|2024-03-29")
        ' The update moves LCD to the master's old NCD, 29 Mar, and NCD to the holding's
        ' BndSecNCD, 30 Sep, for master M1.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.GenerateBndCoupon(1, sMsg, sErr, #2024-03-29#, "STK1", "F1"),
            "^dbo\.pvBoDORDAVIOPositionMstHstGetBNDHoldingforCoupon @qMasterFlag=0, @dtBizDate='2024-03-29 00:00:00', @iCloseCycle=1, @qFundCode='F1', @StockCode='STK1', @HistoryDate='2024-03-28 00:00:00'",
            "^UPDATE\s+BoDORDAVIOPositionMstHst\s+SET .*@LCD='2024-03-29 00:00:00', @NCD='2024-09-30 00:00:00', .*@Original_qMasterID='M1'"))
        ' One holding rolled gives the count 1 in the completion message returned through sMsg,
        ' while sErr is not checked.
        Assert.Equal("100% Completed - Total of 1 Coupon generated", sMsg)
    End Sub

    <Fact>
    Public Sub Processing_BidRevaluation_AbortsWhenAHoldingHasNoExchangeRateOnTheValuationDate()
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "1|2024-03-29|2024-03-28|2024-03-27")
        r_Host.Give("pvBoDORDAVIOPositionMstHstGetBidHoldingSelect", New DsProGenBo.pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable,
            "HistoryDate|qMasterID|qFundCode|qStockCode|qProductType|UnitFaceValue", "2024-03-29|M1|F1|STK1|EQT|1000")
        r_Host.Give("BoDORDAVIOPositionMstHst", New DsProGenBo.BoDORDAVIOPositionMstHstDataTable, "HistoryDate|qMasterID|qMasterFlag|qFundCode|qStockCode", "3000-01-01|M1|1|F1|STK1")
        ' The fund is in MYR and the stock below in USD, so valuing the holding needs a MYR to USD
        ' rate from the rate function.
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|FundCurrency|FXSource", "F1|MYR|1")
        r_Host.Give("aaDORDAVIOSecuritySdf", New dsSDFTran.aaDORDAVIOSecuritySdfDataTable, "qStockCode|StockCurrency|qAssetAccType", "STK1|USD|EQ")
        ' The GL code answer is built from the typed table's own columns, so every column the
        ' service may read is present, each holding GL1.
        Dim sGLCols = New dsSDFAccounting.fn_GetMstAccGLCodeDataTable().Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)
        r_Host.Give("fn_GetMstAccGLCode", String.Join("|", sGLCols), String.Join("|", sGLCols.Select(Function(c) "GL1")))
        r_Host.Give("paaDORDAVIOPriceSdfSelectByPriceDateStockCodeSourceTop1", New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable, "PriceDate|qStockCode|Source|Price", "2024-03-29|STK1|9|2.5")
        ' The rate function answers 0: no MYR - USD rate on either business date.
        r_Host.Give("fn_GetAExchgRate", "Expr1", "0")
        ' The rate is looked up for 29 Mar with the fund currency as CommoCurr and the stock
        ' currency as PriceCurr. With the rate answered as 0, the patterns still require an update
        ' carrying ExchgRate 1, and the error text reports the abort.
        Dim sStopped As String = r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.BidRevaluation(1, 1, #2024-03-29#, #2024-03-29#, "F1", "STK1"),
            "dbo\.fn_GetAExchgRate\(.*@ExRateDate='2024-03-29 00:00:00', @CommoCurr='MYR', @PriceCurr='USD'", "^UPDATE\s+BoDORDAVIOPositionMstHst\s+SET .*@ExchgRate=1, ")
        Assert.Contains("Error Detected. Process Aborted!", sStopped)
    End Sub

    <Fact>
    Public Sub Processing_UpdateSODEOD_PassesOnAFailureToTheCaller()
        ' No step sodUpdSOD in BoAAASODEODSdf: the start of day cannot be moved on.
        Dim sStopped As String = r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.UpdateSODEOD("SOD", 1),
            "FROM\s+BoAAASODEODSdf WITH \(NOLOCK\)\s+WHERE\s+\(qScriptID = @vaScriptID\) @vaScriptID='sodUpdSOD'")
        ' The failure of UpdateSODEOD reaches the client as the error text returned by
        ' AssertSends.
        Assert.Contains("Unable to Read from BoAAASODEODSdf", sStopped)
    End Sub

    <Fact>
    Public Sub SDFRateRef_GetPriceByStockCode_RunsThePriceProcedureForTheStock()
        Dim DT As DataTable = Nothing
        ' The stock code is passed to the procedure unchanged as a string; with no rows given the
        ' answer is an empty table.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetPriceByStockCode("1155"),
            "^dbo\.paaDORDAVIOPriceSdfGetDataByStockCode @StockCode='1155'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub SDFRateRef_GetCurrencyRateByDateRange_ReadsTheRatesBetweenTheDates()
        Dim DT As DataTable = Nothing
        ' The first argument binds to @ValDay and the second to @LstValDay, though the statement
        ' lists the last day first; the source goes in as @Source.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetCurrencyRateByDateRange(#2024-03-29#, #2024-03-28#, 1),
            "FROM\s+aaDORDAVIOCurrencyRateSdf\s+WHERE .*@LstValDay='2024-03-28 00:00:00', @ValDay='2024-03-29 00:00:00', @Source=1"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub Processing_RollExchangeRate_RollsThePositionsOfTheFundOverTheRange()
        Dim sErr As String = ""
        ' KeyInBy is the caller, tester, and a run that succeeds leaves the ByRef error string
        ' empty.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.RollExchangeRate(#2024-03-28#, #2024-03-29#, "F1", sErr),
            "^dbo\.sp_RollExchange @StartDate='2024-03-28 00:00:00', @EndDate='2024-03-29 00:00:00', @FundCode='F1', @KeyInBy='tester'"))
        Assert.Equal("", sErr)
    End Sub

    <Fact>
    Public Sub SDFRateRef_GetIndexReturn_MonthlyReturnsFromTheBaseToTheEndDate()
        Dim DT As DataTable = Nothing
        ' Index levels: 100 at the 31 Jan base, 110 at the February month end, and 99 on the 15
        ' Mar end date.
        r_Host.Give("BoDORDAVIOIndexTrn", "ValueDate|qIndexBenchmark|Indices", "2024-01-31|KLCI|100", "2024-02-29|KLCI|110", "2024-03-15|KLCI|99")
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetIndexReturn(#2024-01-31#, #2024-03-15#, "KLCI", "M"),
            "FROM\s+BoDORDAVIOIndexTrn\s+WHERE .*@BaseDate='2024-01-31 00:00:00', @IndexBenchmark='KLCI'"))
        ' The base, each month end up to the end date, then the end date against the last month end.
        Assert.Equal({#2024-01-31#, #2024-01-31#, #2024-02-29#, #2024-03-15#}, DT.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("ValueDate"))))
        ' Each return is a level over the one before, less one: 110 / 100 − 1 = 0.1 and 99 / 110 −
        ' 1 = −0.1. Both 31 Jan rows give 0. Rounding to 9 places absorbs floating-point error.
        Assert.Equal({0.0, 0.0, 0.1, -0.1}, DT.Rows.Cast(Of DataRow).Select(Function(r) Math.Round(CDbl(r("Return")), 9)))
        ' Without the base date's index there is nothing to start from.
        Dim sStopped As String = r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) c.GetIndexReturn(#2024-01-02#, #2024-03-29#, "KLCI", "D"))
        Assert.Contains("No available data for Start Date selected", sStopped)
    End Sub

    <Fact>
    Public Sub SDFRateRef_GenSpeicalIndexByBatch_ReplacesTheStoredIndexOfASingleRateDate()
        ' One special index definition for BM1, with inception 2 Jan and 4 decimals of rounding,
        ' is all the batch needs to find the benchmark.
        r_Host.Give("BoDORDAVIOSpecialIndexSdf", New dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable, "qIndexBenchmark|qIndexType|InceptionDate|SubIndexA|BenchmarkPlus|RoundDec", "BM1|R365|2024-01-02|SUB1|0|4")
        Dim r_DT As New DataTable("Rates")
        r_DT.Columns.Add("Dates", GetType(Date))
        ' The rate column is named after the benchmark, BM1, matching the seeded qIndexBenchmark.
        r_DT.Columns.Add("BM1", GetType(Double))
        r_DT.Rows.Add(#2024-03-29#, 3.5)
        ' A single dated row makes the delete range start and end on the same 29 Mar, so only that
        ' date's stored index is replaced.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) c.GenSpeicalIndexByBatch(r_DT),
            "^DELETE FROM BoDORDAVIOIndexTrn\s+WHERE .*@IndexBenchmark='BM1', @StartDate='2024-03-29 00:00:00', @EndDate='2024-03-29 00:00:00'"))
    End Sub

    <Fact>
    Public Sub SDFRateRef_GetGSTGAFByDate_RunsspGenerateGSTGAFForTheCompany()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetGSTGAFByDate(#2024-03-01#, #2024-03-31#, "CO1"),
            "^dbo\.sp_GenerateGSTGAF @StartDate='2024-03-01 00:00:00', @EndDate='2024-03-31 00:00:00', @COID='CO1'"))
        ' No rows were given for the procedure, so an empty table is expected back rather than
        ' Nothing.
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub UnitPricing_ProcessUnitPricing_WritesTheDaysNAVAndUnitPrice_LeavesADormantFundUnpriced()
        Dim sMesg As String = "", sErr As String = ""
        Dim bDone As Boolean
        r_Host.Give("_Setting", "S_Name|S_Value", "UPSplitFeeCheckDate|01-Jan-2020")
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|Inactive|FundCurrency|UPMultiClassType|EndInitOffPeriod", "F1|False|MYR|0|2024-01-31")
        ' A procedure answers every column of its typed table: the amounts given, 0 for the others.
        Dim Answer = Function(r_Table As DataTable, v_sCols As String, v_sVals As String) As String()
                         Dim v_sGiven = v_sCols.Split("|"c), v_sVal = v_sVals.Split("|"c)
                         ' Columns kept are those given plus every non-string column, so a numeric
                         ' column not given answers "0" and a string column not given is left out;
                         ' for sp_UPCalcTax only TaxIncToday carries a chosen value.
                         Dim r_Cols = r_Table.Columns.Cast(Of DataColumn).Where(Function(c) v_sGiven.Contains(c.ColumnName) OrElse c.DataType IsNot GetType(String)).ToArray()
                         ' The header and the one value row are returned as an array, which Give
                         ' takes as its column string and single row.
                         Return {String.Join("|", r_Cols.Select(Function(c) c.ColumnName)),
                                 String.Join("|", r_Cols.Select(Function(c) If(v_sGiven.Contains(c.ColumnName), v_sVal(Array.IndexOf(v_sGiven, c.ColumnName)), "0")))}
                     End Function
        ' UP_GAV of 1,050,000 is the 1,000,000 equity market value plus 50,000 cash, the GAV the
        ' fee procedure receives as @PGAV.
        r_Host.Give("sp_BoGenerateGAV", Answer(New DsProGenUp.sp_BoGenerateGAVDataTable, "qFundCode|EQT_MVFC|TOT_MVFC|CF_CashC|CF_Total|UP_GAV", "F1|1000000|1000000|50000|50000|1050000"))
        ' The fee comes back negative, so it is stored as MngFee −43.15 and lowers the NAV below
        ' the GAV.
        r_Host.Give("sp_GenerateUPFee", Answer(New DsProGenUp.sp_GenerateUPFeeDataTable, "ManagementFee", "-43.15"))
        r_Host.Give("sp_UPCalcTax", Answer(New DsProGenUp.sp_UPCalcTaxDataTable, "TaxIncToday", "0"))
        r_Host.Give("BoDORDAVIODailyTrialBalanceMst", "TotDistri", "0")
        ' Yesterday's closed pricing gives the settings (method B: the price is on the units brought forward) and 1,000,000
        ' units at 1; the last financial year's price is looked for on the end of the initial offer and the weekday before.
        r_Host.Give("pBoAAAUPricingTrnSelectLstValDate", "LstValDate", "2024-03-28")
        ' This closed row of 28 Mar gives the brought-forward price 1 and 1,000,000 units, hence
        ' @PBFNAV 1,000,000 and ValPriceBF 1, and a published price rounded to 4 decimals to the
        ' nearest.
        r_Host.Give("BoAAAUPricingTrn", New DsProGenUp.BoAAAUPricingTrnDataTable, "qValDate|qFundCode|ValPrice|NAV|TotalUnits|CloseFlag|UPMethod|UnitRatio|Frequency|UnitCreationMethod|" &
                    "MngFeeRate|TrusteeFeeRate|CustodianFeeRate|BrokerageFeeRate|OthCharges1Rate|LicenseFeeRate|BenchmarkIndex|FeeCalcMethod|TaxCalcMethod|RebateMethod|" &
                    "PerfFeeCalcMethod|DistriStatus|CrCnFXGainInClass|PubPriceRnding|PublishPriceRoundOption|RefFundCode|qCurrencyCode|OvrHWMDate",
                    "2024-03-28|F1|1|1000000|1000000|T|1|1|1|B|1.5|0|0|0|0|0|0|0|0|0|N/A|N/A|No|4|Nearest|F1|MYR|3000-01-01")
        r_Host.Give("sp_GetFinYearEnd", "YearEnd", "2024-12-31")
        r_Host.Give("sp_GetWeekDays", "BeginDate|NoOfDay|WeekDays", "2024-01-31|-1|2024-01-30")
        Dim r_Channel = r_Host.Channel(Of IUnitPricingService)("UnitPricingService")
        ' GAV 1,050,000 less the manager's fee 43.15 is the NAV, 1.04995685 a unit, bought and sold at 1.0500.
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) bDone = c.ProcessUnitPricing("F1", "29-Mar-2024", sMesg, sErr, False, False),
            "FROM\s+_Setting .*@S_Name='UPSplitFeeCheckDate'", "^dbo\.sp_BoGenerateGAV @NavDate='2024-03-29 00:00:00', @NavDate2='2024-03-28 00:00:00', .*@qFundCode='F1'",
            "^dbo\.sp_GenerateUPFee @PFundCode='F1', @ValDate='2024-03-29 00:00:00', @LstValDate='2024-03-28 00:00:00', @PGAV=1050000, @PBFNAV=1000000, .*@PManagerFeeRate='1\.5', .*@TotalUnits=1000000, ",
            "^INSERT INTO \[BoAAAUPricingTrn\] .* @qValDate='2024-03-29 00:00:00', @qFundCode='F1', @LastValDate='2024-03-28 00:00:00', .*@BuyPrice=1\.05000000, @SellPrice=1\.05000000, @ValPrice=1\.049956850000, @ValPriceBF=1\.000000000000, " &
            ".*@TotalUnits=1000000, .*@GAV=1050000, @GAVx=1050000, @NAV=1049956\.85, .*@MngFee=-43\.15, .*@CloseFlag='N', .*@CalcFlag=True, "))
        Assert.True(bDone)
        ' The settings came from the 28 Mar record rather than being entered for the day, which
        ' the message reports.
        Assert.Equal("Successful - F1 - Using Last Unit Pricing Setting", sMesg)
        Assert.Equal("", sErr)
        ' A dormant fund is not priced at all.
        r_Host.Give("aaDORDAVIORptAttributeSdf", "Value|qRptAttGrp|qFundCode|Attribute", "True|FUND|F1|Dormant")
        Dim iFrom As Integer = r_Host.Sql.Statements.Length
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) bDone = c.ProcessUnitPricing("F1", "29-Mar-2024", sMesg, sErr, False, False),
            "^SELECT Value FROM aaDORDAVIORptAttributeSdf WHERE qRptAttGrp = @KeyRecord\s+And qFundCode ='F1' and Attribute = 'Dormant' @KeyRecord='FUND'"))
        ' The call still returns True; the refusal shows only in sErr, and sMesg is left empty.
        Assert.True(bDone)
        Assert.Equal("Fail - F1 - Unable to Perform Update, F1 is a Dormant Fund", sErr)
        Assert.Equal("", sMesg)
        ' Only statements after the count are checked, so the first run's insert into the pricing
        ' table is not counted against this run.
        Assert.DoesNotContain(r_Host.Sql.Statements.Skip(iFrom), Function(s) s.Contains("BoAAAUPricingTrn"))
    End Sub

    <Fact>
    Public Sub UnitPricing_CreateMCCurUPTrn_PublishesTheReferenceRecordAsTheClass_WithTheClasssEqualisation()
        r_Host.Give("_Setting", "S_Name|S_Value", "UPSplitFeeCheckDate|01-Jan-2020")
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|Inactive|FundCurrency|FXSource|EndInitOffPeriod", "F1|False|MYR|1|2024-01-31", "C1|False|MYR|1|2024-01-31")
        ' A rate of 1 leaves the class's MYR amounts equal to the reference fund's.
        r_Host.Give("fn_GetAExchgRate", "Expr1", "1")
        r_Host.Give("BoAAAUPricingTrn", New DsProGenUp.BoAAAUPricingTrnDataTable, "qValDate|qFundCode|TotalUnits|Cash|BuyPrice|ValPrice|CloseFlag|UnitRatio|Frequency|UnitCreationMethod|CrCnFXGainInClass|PubPriceRnding|PublishPriceRoundOption",
                    "2024-03-29|F1|1000|1000|1|1|N|1|1|B|No|4|Nearest")
        ' The equalisation input belongs to the class C1, not to F1, and settles on the valuation
        ' date.
        r_Host.Give("BoAAAUPricingInputTrn", New DsProGenUp.BoAAAUPricingInputTrnDataTable, "qValDate|qFundCode|EqualCreditAmt|SettleDate", "2024-03-29|C1|500|2024-03-29")
        Dim sMesg As String = "", sErr As String = ""
        Dim bDone As Boolean
        ' The class's 500 of equalisation is 500 units at 1, half of F1's 1,000: its cash is half of F1's less its own 500, which its GAV adds back.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUnitPricingService)("UnitPricingService"), Sub(c) bDone = c.CreateMCCurUPTrn("F1", #2024-03-29#, "C1", 1, sMesg, sErr),
            "^INSERT INTO \[BoAAAUPricingTrn\] .*@qFundCode='C1', .*@TotalUnits=500, .*@GAV=500, .*@Cash=0, .*@EqualCreditAmt=500, @EqualCreditUnit=500, "))
        ' The class record is inserted and the call reports success.
        Assert.True(bDone)
    End Sub

    <Fact>
    Public Sub UnitPricing_GetUnitPricingTrnByDateByFund_ReadsTheFundsPricingOnTheDate()
        Dim DT As DataTable = Nothing
        ' The date and fund are bound as parameters of one select; with nothing given the table is
        ' empty.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUnitPricingService)("UnitPricingService"), Sub(c) DT = c.GetUnitPricingTrnByDateByFund("F1", #2024-03-29#),
            "FROM BoAAAUPricingTrn WHERE \(qValDate = @ValDate\) AND \(qFundCode = @FundCode\) @ValDate='2024-03-29 00:00:00', @FundCode='F1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub AssetClassPricing_GetUFundList_RunsTheUmbrellaFundProcedure()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAssetClassPricingService)("AssetClassPricingService"), Sub(c) DT = c.GetUFundList(), "^dbo\.paaAAAACFundSdfSelect"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub SDFAccounting_GetFeeAccrualListByFund_ReadsTheFundsFeeAccruals()
        Dim DT As DataTable = Nothing
        ' The fund code is bound to a LIKE, so 'F1' matches only F1 unless the caller passes
        ' wildcards.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFAccountingService)("SDFAccountingService"), Sub(c) DT = c.GetFeeAccrualListByFund("F1"),
            "FROM BoDORDAVIOFeeAccrualSdf WHERE \(qFundCode LIKE @FundCode\) @FundCode='F1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub Accounting_GetManualJournalTrnByJournalID_ReadsTheJournal()
        Dim DT As DataTable = Nothing
        ' The journal ID is bound as a parameter; nothing was given, so no rows come back.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAccountingService)("AccountingService"), Sub(c) DT = c.GetBoDORDAVIOManualJournalTrnByJournalID("MJ1"),
            "FROM BoDORDAVIOManualJournalTrn WHERE \(JournalID = @JournalID\) @JournalID='MJ1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    <Fact>
    Public Sub Accounting_UpdateManualJournalTrn_DeletesARemovedJournalRow()
        Dim r_DT As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim r_Row = r_DT.NewRow()
        For Each r_Column As DataColumn In r_DT.Columns
            ' Every column gets a value, 29 Mar 2024 for dates and 0 otherwise, so no original
            ' value of the row is DBNull when the delete command binds it.
            r_Row(r_Column) = If(r_Column.DataType Is GetType(Date), CObj(#3/29/2024#), 0)
        Next
        ' GLKey is the value the delete is matched on, checked below as @Original_GLKey.
        r_Row("GLKey") = "GL1"
        r_DT.Rows.Add(r_Row)
        ' AcceptChanges makes the row Unchanged; deleting a row still in the Added state would
        ' drop it from the table, and the service would have no deletion to send.
        r_DT.AcceptChanges()
        r_DT.Rows(0).Delete()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAccountingService)("AccountingService"), Sub(c) c.UpdateBoDORDAVIOManualJournalTrn(r_DT),
            "^DELETE FROM \[BoDORDAVIOManualJournalTrn\] WHERE \(\(\[GLKey\] = @Original_GLKey\) .*@Original_GLKey='GL1'"))
    End Sub

    <Fact>
    Public Sub RadarPortFolio_PerfAttrProcess_SplitsTheDaysGainOverIndexAssetClassAndStock()
        ' One holding on 29 Mar, worth 500,000 the weekday before, gained 12,000; its benchmark KLCI (return 1%) is a main
        ' index (M) whose equity sleeve FBMEQ (weight 0.6, return 1.5%) is also the sector index of sector 3 (weight 0.25).
        r_Host.Give("pBoDORDAVIOPositionMstHstSelectPerfAttrData", New DsProGenBo.pBoDORDAVIOPositionMstHstSelectPerfAttrDataDataTable,
            "HistoryDate|qMasterID|qStockCode|qFundCode|qIndexBenchmark|qAssetClass|qKLSESector|qMasterFlag|ValGains", "2024-03-29|M1|STK1|F1|KLCI|EQ|3|1|12000")
        ' The weekday before 29 Mar is 28 Mar, the date on which the holding's base market value
        ' of 500,000 is read.
        r_Host.Give("sp_GetWeekDays", "BeginDate|NoOfDay|WeekDays", "2024-03-29|-1|2024-03-28")
        r_Host.Give("BoDORDAVIOPositionMstHst", New DsProGenBo.BoDORDAVIOPositionMstHstDataTable, "HistoryDate|qMasterID|qMasterFlag|MarketValueFC", "2024-03-28|M1|1|500000")
        r_Host.Give("BoDORDAVIOIndexSdf", New dsSDFRateRef.BoDORDAVIOIndexSdfDataTable, "Index|IndexFlag", "KLCI|M")
        r_Host.Give("paaDORDAVIOModelPortfolioSdfSelectByIndexGrpNAsset", New DsProRskPa.paaDORDAVIOModelPortfolioSdfSelectByIndexGrpNAssetDataTable, "qIndexBenchmark|Weight", "FBMEQ|0.6")
        r_Host.Give("aaDORDAVIOModelPortfolioSdf", "qIndexBenchmark|KLSESector", "FBMEQ|3")
        ' Index returns: 1% for the benchmark KLCI and 1.5% for its equity sleeve FBMEQ.
        r_Host.Give("pBoDORDAVIOIndexTrnCalcIndexReturn", "Index|IndexReturn", "KLCI|0.01", "FBMEQ|0.015")
        r_Host.Give("BoDORDAVIOIndexTrn", New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable, "Index|Weight", "FBMEQ|0.25")
        ' Excess over the index 12,000 - 5,000 = 7,000 = asset class 2,500 + sector 0 + stock 4,500; the 1,000,000 model
        ' book gains 10,000 on the index and 5,000 on the asset class; its sector sleeve is 150,000.
        Dim sAttr As String = "@BaseMV=500000, .*@ValGains=12000, @IndexExcess=7000, @AssetClsExcess=2500, @SectorExcess=0, @StockExcess=4500, @ModelBV=1000000, @IndexGain=10000, @AssetClsGain=5000, @SectorGain=0, @LowIndexBV=150000"
        ' The asset class excess works out as 500,000 × (1.5% − 1%) = 2,500, the sector excess is
        ' 0 since the sector index is FBMEQ itself, and LowIndexBV is 1,000,000 × 0.6 × 0.25 =
        ' 150,000.
        Dim r_Channel = r_Host.Channel(Of IRadarPortFolioService)("RadarPortFolioService")
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) c.PerfAttrProcess(#2024-01-02#, #2024-03-29#, "F1", "%%"),
            "^dbo\.pBoDORDAVIOPositionMstHstSelectPerfAttrData @StartDate='2024-01-02 00:00:00', @EndDate='2024-03-29 00:00:00', @StockCode='%%', @FundCode='F1'",
            "^INSERT INTO \[BoDORDAVIOPortAttribution\] .*" & sAttr & ", @HistoryDate='2024-03-29 00:00:00', @qMasterID='M1'"))
        ' The holding's attribution of that day, once stored, is updated in place.
        r_Host.Give("BoDORDAVIOPortAttribution", New DsProRskPa.BoDORDAVIOPortAttributionDataTable, "HistoryDate|qMasterID", "2024-03-29|M1")
        ' The same figures go into an update instead of an insert once a row for 29 Mar and M1 is
        ' given.
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) c.PerfAttrProcess(#2024-01-02#, #2024-03-29#, "F1", "%%"), "^UPDATE \[BoDORDAVIOPortAttribution\] .*" & sAttr))
    End Sub

    ''' <summary>Year length per day basis; basis 1 counts actual days to the same date a year on (Feb 28/29 to the next Feb end).</summary>
    <Fact>
    Public Sub Valuation_GetDayCount_FollowsTheBasis()
        Dim r_Val As New ClassValuation
        ' Bases 0, 2 and 4 give a 360-day year and basis 3 gives 365, whatever the date.
        Assert.Equal(360.0, r_Val.GetDayCount(#2024-01-01#, 0))
        Assert.Equal(360.0, r_Val.GetDayCount(#2024-01-01#, 2))
        Assert.Equal(365.0, r_Val.GetDayCount(#2024-01-01#, 3))
        Assert.Equal(360.0, r_Val.GetDayCount(#2024-01-01#, 4))
        ' Basis 9 answers 1.
        Assert.Equal(1.0, r_Val.GetDayCount(#2024-01-01#, 9))
        ' From 15 Jun 2023 a year on is 15 Jun 2024, a span holding 29 Feb 2024, so 366 days.
        Assert.Equal(366.0, r_Val.GetDayCount(#2023-06-15#, 1))
        ' 28 Feb 2023 is a February end, so the year runs to the next one, 29 Feb 2024: 366 days;
        ' from 29 Feb 2024 to 28 Feb 2025 it is 365.
        Assert.Equal(366.0, r_Val.GetDayCount(#2023-02-28#, 1))
        Assert.Equal(365.0, r_Val.GetDayCount(#2024-02-29#, 1))
    End Sub

    ''' <summary>Discount price and discount rate are inverses; NIDC is simple-interest discounting to 2 dp; premium adds the interest.</summary>
    <Fact>
    Public Sub Valuation_DiscountPricesAndRates()
        Dim r_Val As New ClassValuation
        ' 1 Jan to 31 Mar 2024 is 90 days; basis 3 is 365.
        Dim dPrice As Double = r_Val.GetPriceDisc(#2024-01-01#, #2024-03-31#, 3, 0.05)
        Assert.Equal(100 - 5 * 90 / 365.0, dPrice, 9)
        ' Feeding that price back into GetDisc returns the 5% rate to 9 places.
        Assert.Equal(0.05, r_Val.GetDisc(#2024-01-01#, #2024-03-31#, 3, dPrice), 9)
        ' Simple-interest discounting gives 100 / (1 + 0.05 × 90 / 365) = 98.782…, rounded to
        ' 98.78, not the 98.77 of the discount price.
        Assert.Equal(98.78, r_Val.GetPriceNIDC(#2024-01-01#, #2024-03-31#, 3, 0.05))
        Assert.Equal(100 + 5 * 90 / 365.0, r_Val.GetPricePrm(#2024-01-01#, #2024-03-31#, 3, 0.05), 9)
    End Sub

    ''' <summary>The smooth-yield constant puts book value at cost on the purchase date and par at maturity;
    ''' a premium holding is never carried below par.</summary>
    <Fact>
    Public Sub Valuation_SmoothYTMBookValue_RunsFromCostToPar()
        Dim r_Val As New ClassValuation
        ' C is derived for par 100, cost 95, a 5% rate, one year from 1 Jan 2024, and basis 0.
        Dim dC As Double = r_Val.GetC_SmoothYTM(100, 95, 0.05, #2024-01-01#, #2025-01-01#, 0)
        Assert.Equal(95.0, r_Val.GetSmoothYTMBookValue(100, 95, 0.05, #2024-01-01#, #2025-01-01#, dC))
        ' Halfway through, the book value lies strictly between cost and par.
        Assert.InRange(r_Val.GetSmoothYTMBookValue(100, 95, 0.05, #2024-07-01#, #2025-01-01#, dC), 95.01, 99.99)
        Assert.Equal(100.0, r_Val.GetSmoothYTMBookValue(100, 95, 0.05, #2025-01-01#, #2025-01-01#, dC))
        ' C 0 leaves M = X below par: a premium cost (1.05) falls back to the cost ratio.
        Assert.Equal(105.0, r_Val.GetSmoothYTMBookValue(100, 105, 0.05, #2024-01-01#, #2025-01-01#, 0))
        ' A zero rate gives a C of 0.
        Assert.Equal(0.0, r_Val.GetC_SmoothYTM(100, 95, 0, #2024-01-01#, #2025-01-01#, 0))
    End Sub

    ''' <summary>Price files are re-delimited on commas outside quotes only; quoted commas and quotes stay.</summary>
    <Fact>
    Public Sub ConvertExcelFileDelimiter_SplitsOnlyOutsideQuotes()
        Dim sSrc As String = IO.Path.GetTempFileName(), sDst As String = IO.Path.GetTempFileName()
        Try
            ' The first line holds a quoted field with a comma inside it; the second holds an
            ' empty field between two commas.
            IO.File.WriteAllLines(sSrc, {"1155,""1,000.50"",MYR", "A,,B"})
            ClassSODEOD.ConvertExcelFileDelimiter(sSrc, sDst, "|")
            Dim sLines = IO.File.ReadAllLines(sDst)
            ' Only the two commas outside the quotes become pipes; the quoted comma and both quote
            ' marks stay.
            Assert.Equal("1155|""1,000.50""|MYR", sLines(0))
            ' The empty field survives as two adjacent pipes.
            Assert.Equal("A||B", sLines(1))
        Finally
            ' Both temporary files are removed even when an assertion fails.
            IO.File.Delete(sSrc) : IO.File.Delete(sDst)
        End Try
    End Sub

    ''' <summary>The index year end follows the value date; the absolute-return divisor runs from inception to a year end,
    ''' on to the next one for a short first period over one year, else across the last full year.</summary>
    <Fact>
    Public Sub Index_AbsReturnDaysAndYearEnds()
        Dim r_Index As New ClassIndex
        ' With a 30 Jun year end, a value date of 15 Aug 2024 falls in the year ending 30 Jun
        ' 2025; an offset of −1 gives the year end before that.
        Assert.Equal(#2025-06-30#, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetIndexFinYrEnd", {#2020-06-30#, #2024-08-15#, 0}))
        Assert.Equal(#2024-06-30#, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetIndexFinYrEnd", {#2020-06-30#, #2024-08-15#, -1}))
        ' A value date that is itself a year end belongs to the year it closes.
        Assert.Equal(#2024-06-30#, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetIndexFinYrEnd", {#2020-06-30#, #2024-06-30#, 0}))
        Dim v_Args() As Object = {#2024-08-15#, #2020-12-31#, #2024-03-01#, False, Nothing, Nothing}
        ' The arguments are the value date, year end, inception, a flag and two ByRef dates, which
        ' reflection writes back into the array. Inception 1 Mar 2024 to the year end 31 Dec 2024
        ' is 305 days.
        Assert.Equal(305, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetAbsReturnNoOfDays", v_Args))
        Assert.Equal(#2024-03-01#, v_Args(4))
        Assert.Equal(#2024-12-31#, v_Args(5))
        v_Args = {#2024-11-15#, #2020-12-31#, #2024-10-01#, True, Nothing, Nothing}
        ' With the flag set, a first period from 1 Oct 2024 runs on to 31 Dec 2025: 91 days in
        ' 2024 plus 365 gives 456.
        Assert.Equal(456, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetAbsReturnNoOfDays", v_Args))
        Assert.Equal(#2025-12-31#, v_Args(5))
        v_Args = {#2024-08-15#, #2020-12-31#, #2020-05-01#, False, Nothing, Nothing}
        ' An inception of 1 May 2020 is long past, so the divisor spans the full year from 31 Dec
        ' 2023, the 366 days of 2024.
        Assert.Equal(366, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetAbsReturnNoOfDays", v_Args))
        Assert.Equal(#2023-12-31#, v_Args(4))
    End Sub

    ''' <summary>A fund's actual cash is its NAV less its pool values, and the "Current Sector Asset" total row
    ''' sums exactly those per-fund figures (NetAssetTran is target less this total).</summary>
    <Fact>
    Public Sub UmbrellaFund_GetFundActualValue_TotalsMatchFundRows()
        ' The constructor reads the company country from the database; GetFundActualValue itself needs only its fields.
        Dim r_UF = Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(ClassUmbrellaFund))
        Dim tFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Two pools, CashPool and Pool2, which the method reads by name from the unit and price
        ' tables.
        GetType(ClassUmbrellaFund).GetField("iPoolNo", tFlags).SetValue(r_UF, 2)
        Dim DTTot As New DataTable
        ' The method writes its total row into this table, which the test keeps a handle on to
        ' read the totals.
        GetType(ClassUmbrellaFund).GetField("DTTotACValPvt", tFlags).SetValue(r_UF, DTTot)
        Dim DTUnit As New DataTable, DTPrice As New DataTable
        For Each sCol In {"CashPool", "Pool2", "NAV"}
            DTUnit.Columns.Add(sCol, GetType(Double))
        Next
        DTUnit.Columns.Add("uFundCode", GetType(String))
        DTPrice.Columns.Add("CashPool", GetType(Double)) : DTPrice.Columns.Add("Pool2", GetType(Double))
        ' F1: 500 Pool2 units at price 2 are worth 1,000, so its cash is its NAV less 1,000, and
        ' the 0.004 does not survive into the asserted 1,000.
        DTUnit.Rows.Add(1000, 500, 2000.004, "F1")
        ' F2: 100 units at 2 are 200, leaving cash of 700 − 200 = 500.
        DTUnit.Rows.Add(300, 100, 700, "F2")
        DTPrice.Rows.Add(1.0, 2.0)
        Dim DT = CType(ServiceHostFixture.CallPrivate(r_UF.GetType(), r_UF, "GetFundActualValue", {DTUnit, DTPrice}), DataTable)
        Assert.Equal(1000.0, CDbl(DT.Rows(0)("Pool2")))
        Assert.Equal(1000.0, CDbl(DT.Rows(0)("CashPool")))
        Assert.Equal(500.0, CDbl(DT.Rows(1)("CashPool")))
        ' The totals are the sums of the fund rows: Pool2 1,000 + 200 = 1,200 and cash 1,000 + 500
        ' = 1,500.
        Assert.Equal(1200.0, CDbl(DTTot.Rows(0)("Pool2")))
        Assert.Equal(1500.0, CDbl(DTTot.Rows(0)("CashPool")))
    End Sub
End Class
