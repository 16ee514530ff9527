Imports System.Reflection

''' <summary>Jobs C1-C8 and D1-D6: SOD/EOD, roll-forward, revaluation, prices, FX, indices, GST, unit pricing, umbrella funds, fees, journals, performance.</summary>
<Collection("Service")>
Public Class BatchAndPricingTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    ' C1
    <Fact>
    Public Sub SDFSODEOD_GetMaxCycleSeq_ReadsMaxCycleSeq_AndNeedsARow()
        Dim iCycle1, iCycle2 As Integer
        Dim sStopped As String = r_Host.AssertSends(r_Host.Channel(Of ISDFSODEODService)("SDFSODEODService"), Sub(c) c.GetMaxCycleSeq(iCycle1, iCycle2), "^SELECT MaxCycleSeq\.\*\s+FROM\s+MaxCycleSeq")
        Assert.Contains("There is no row at position 0", sStopped)
    End Sub

    ' C2
    <Fact>
    Public Sub SDFSODEOD_CheckNAV_RunsspBoNAVCheckForTheCaller()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFSODEODService)("SDFSODEODService"), Sub(c) DT = c.CheckNAV(#2024-03-29#, #2024-03-28#, "%%"),
            "^dbo\.sp_BoNAVCheck @ValueDate='2024-03-29 00:00:00', @LstValueDate='2024-03-28 00:00:00', @FundCode='%%'.*@UserID='tester'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' C3
    <Fact>
    Public Sub Processing_RollTrialBalance_RunsspRollTBOnAllFundsForTheCaller()
        ' "ALL" rolls every fund: the pattern %% in fund group 0.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.RollTrialBalance(#2024-03-29#, "ALL", False),
            "^dbo\.spRollTB @StartDate='2024-03-29 00:00:00', @FundCode='%%', @FundGrp=0,.*@UserID='tester'"))
    End Sub

    ' C4
    <Fact>
    Public Sub Processing_EQTRevaluation_ReadsTheCycleBusinessDate()
        Dim sWarning As String = ""
        ' Runs in a TransactionScope, which stops under Mono's runtime (SqlDelegatedTransaction): only the statements are checked.
        r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.EQTRevaluation(1, 1, #2024-03-29#, #2024-03-29#, sWarning, "%%", "%%"),
            "FROM\s+_aaDORDAVIOCycleSdf\s+WHERE\s+\(\[qCycle\] = @Cycle\) @Cycle=1")
    End Sub

    ' C5
    <Fact>
    Public Sub SDFRateRef_GetPriceByStockCode_RunsThePriceProcedureForTheStock()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetPriceByStockCode("1155"),
            "^dbo\.paaDORDAVIOPriceSdfGetDataByStockCode @StockCode='1155'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' C6
    <Fact>
    Public Sub SDFRateRef_GetCurrencyRateByDateRange_ReadsTheRatesBetweenTheDates()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetCurrencyRateByDateRange(#2024-03-29#, #2024-03-28#, 1),
            "FROM\s+aaDORDAVIOCurrencyRateSdf\s+WHERE .*@LstValDay='2024-03-28 00:00:00', @ValDay='2024-03-29 00:00:00', @Source=1"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' C7
    <Fact>
    Public Sub SDFRateRef_GetIndexReturn_ReadsTheIndexOnTheStartDate()
        Dim sStopped As String = r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) c.GetIndexReturn(#2024-01-02#, #2024-03-29#, "KLCI", "D"),
            "FROM\s+BoDORDAVIOIndexTrn\s+WHERE .*@BaseDate='2024-01-02 00:00:00', @IndexBenchmark='KLCI'")
        Assert.Contains("No available data for Start Date selected", sStopped)
    End Sub

    ' C8
    <Fact>
    Public Sub SDFRateRef_GetGSTGAFByDate_RunsspGenerateGSTGAFForTheCompany()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) DT = c.GetGSTGAFByDate(#2024-03-01#, #2024-03-31#, "CO1"),
            "^dbo\.sp_GenerateGSTGAF @StartDate='2024-03-01 00:00:00', @EndDate='2024-03-31 00:00:00', @COID='CO1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' D1
    <Fact>
    Public Sub UnitPricing_ProcessUnitPricing_NeedsTheSplitFeeCheckDateSetting()
        Dim sMesg As String = "", sErr As String = ""
        ' The unit-pricing class reads the split-fee check date setting as it is made; with no such setting it stops there.
        Dim sStopped As String = r_Host.AssertSends(r_Host.Channel(Of IUnitPricingService)("UnitPricingService"), Sub(c) c.ProcessUnitPricing("F1", "29-Mar-2024", sMesg, sErr, False, False),
            "FROM\s+_Setting .*@S_Name='UPSplitFeeCheckDate'")
        Assert.Contains("String was not recognized as a valid DateTime", sStopped)
        Assert.Contains("ClassUnitPricing..ctor", sStopped)
    End Sub

    ' D2
    <Fact>
    Public Sub UnitPricing_GetUnitPricingTrnByDateByFund_ReadsTheFundsPricingOnTheDate()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUnitPricingService)("UnitPricingService"), Sub(c) DT = c.GetUnitPricingTrnByDateByFund("F1", #2024-03-29#),
            "FROM BoAAAUPricingTrn WHERE \(qValDate = @ValDate\) AND \(qFundCode = @FundCode\) @ValDate='2024-03-29 00:00:00', @FundCode='F1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' D3
    <Fact>
    Public Sub AssetClassPricing_GetUFundList_RunsTheUmbrellaFundProcedure()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAssetClassPricingService)("AssetClassPricingService"), Sub(c) DT = c.GetUFundList(), "^dbo\.paaAAAACFundSdfSelect"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' D4
    <Fact>
    Public Sub SDFAccounting_GetFeeAccrualListByFund_ReadsTheFundsFeeAccruals()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFAccountingService)("SDFAccountingService"), Sub(c) DT = c.GetFeeAccrualListByFund("F1"),
            "FROM BoDORDAVIOFeeAccrualSdf WHERE \(qFundCode LIKE @FundCode\) @FundCode='F1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' D5
    <Fact>
    Public Sub Accounting_GetManualJournalTrnByJournalID_ReadsTheJournal()
        Dim DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAccountingService)("AccountingService"), Sub(c) DT = c.GetBoDORDAVIOManualJournalTrnByJournalID("MJ1"),
            "FROM BoDORDAVIOManualJournalTrn WHERE \(JournalID = @JournalID\) @JournalID='MJ1'"))
        Assert.Equal(0, DT.Rows.Count)
    End Sub

    ' D6
    <Fact>
    Public Sub RadarPortFolio_PerfAttrProcess_ReadsThePositionHistoryOfTheFund()
        ' No history rows: nothing to attribute, and the job returns.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarPortFolioService)("RadarPortFolioService"), Sub(c) c.PerfAttrProcess(#2024-01-02#, #2024-03-29#, "F1", "%%"),
            "^dbo\.pBoDORDAVIOPositionMstHstSelectPerfAttrData @StartDate='2024-01-02 00:00:00', @EndDate='2024-03-29 00:00:00', @StockCode='%%', @FundCode='F1'"))
    End Sub

    ''' <summary>C4: year length per day basis; basis 1 counts actual days to the same date a year on (Feb 28/29 to the next Feb end).</summary>
    <Fact>
    Public Sub Valuation_GetDayCount_FollowsTheBasis()
        Dim r_Val As New ClassValuation
        Assert.Equal(360.0, r_Val.GetDayCount(#2024-01-01#, 0))
        Assert.Equal(360.0, r_Val.GetDayCount(#2024-01-01#, 2))
        Assert.Equal(365.0, r_Val.GetDayCount(#2024-01-01#, 3))
        Assert.Equal(360.0, r_Val.GetDayCount(#2024-01-01#, 4))
        Assert.Equal(1.0, r_Val.GetDayCount(#2024-01-01#, 9))
        Assert.Equal(366.0, r_Val.GetDayCount(#2023-06-15#, 1))
        Assert.Equal(366.0, r_Val.GetDayCount(#2023-02-28#, 1))
        Assert.Equal(365.0, r_Val.GetDayCount(#2024-02-29#, 1))
    End Sub

    ''' <summary>C4: discount price and discount rate are inverses; NIDC is simple-interest discounting to 2 dp; premium adds the interest.</summary>
    <Fact>
    Public Sub Valuation_DiscountPricesAndRates()
        Dim r_Val As New ClassValuation
        ' 1 Jan to 31 Mar 2024 is 90 days; basis 3 is 365.
        Dim dPrice As Double = r_Val.GetPriceDisc(#2024-01-01#, #2024-03-31#, 3, 0.05)
        Assert.Equal(100 - 5 * 90 / 365.0, dPrice, 9)
        Assert.Equal(0.05, r_Val.GetDisc(#2024-01-01#, #2024-03-31#, 3, dPrice), 9)
        Assert.Equal(98.78, r_Val.GetPriceNIDC(#2024-01-01#, #2024-03-31#, 3, 0.05))
        Assert.Equal(100 + 5 * 90 / 365.0, r_Val.GetPricePrm(#2024-01-01#, #2024-03-31#, 3, 0.05), 9)
    End Sub

    ''' <summary>C4: the smooth-yield constant puts book value at cost on the purchase date and par at maturity;
    ''' a premium holding is never carried below par.</summary>
    <Fact>
    Public Sub Valuation_SmoothYTMBookValue_RunsFromCostToPar()
        Dim r_Val As New ClassValuation
        Dim dC As Double = r_Val.GetC_SmoothYTM(100, 95, 0.05, #2024-01-01#, #2025-01-01#, 0)
        Assert.Equal(95.0, r_Val.GetSmoothYTMBookValue(100, 95, 0.05, #2024-01-01#, #2025-01-01#, dC))
        Assert.InRange(r_Val.GetSmoothYTMBookValue(100, 95, 0.05, #2024-07-01#, #2025-01-01#, dC), 95.01, 99.99)
        Assert.Equal(100.0, r_Val.GetSmoothYTMBookValue(100, 95, 0.05, #2025-01-01#, #2025-01-01#, dC))
        ' C 0 leaves M = X below par: a premium cost (1.05) falls back to the cost ratio.
        Assert.Equal(105.0, r_Val.GetSmoothYTMBookValue(100, 105, 0.05, #2024-01-01#, #2025-01-01#, 0))
        Assert.Equal(0.0, r_Val.GetC_SmoothYTM(100, 95, 0, #2024-01-01#, #2025-01-01#, 0))
    End Sub

    ''' <summary>C5: price files are re-delimited on commas outside quotes only; quoted commas and quotes stay.</summary>
    <Fact>
    Public Sub ConvertExcelFileDelimiter_SplitsOnlyOutsideQuotes()
        Dim sSrc As String = IO.Path.GetTempFileName(), sDst As String = IO.Path.GetTempFileName()
        Try
            IO.File.WriteAllLines(sSrc, {"1155,""1,000.50"",MYR", "A,,B"})
            ClassSODEOD.ConvertExcelFileDelimiter(sSrc, sDst, "|")
            Dim sLines = IO.File.ReadAllLines(sDst)
            Assert.Equal("1155|""1,000.50""|MYR", sLines(0))
            Assert.Equal("A||B", sLines(1))
        Finally
            IO.File.Delete(sSrc) : IO.File.Delete(sDst)
        End Try
    End Sub

    ''' <summary>C7: the index year end follows the value date; the absolute-return divisor runs from inception to a year end,
    ''' on to the next one for a short first period over one year, else across the last full year.</summary>
    <Fact>
    Public Sub Index_AbsReturnDaysAndYearEnds()
        Dim r_Index As New ClassIndex
        Assert.Equal(#2025-06-30#, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetIndexFinYrEnd", {#2020-06-30#, #2024-08-15#, 0}))
        Assert.Equal(#2024-06-30#, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetIndexFinYrEnd", {#2020-06-30#, #2024-08-15#, -1}))
        Assert.Equal(#2024-06-30#, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetIndexFinYrEnd", {#2020-06-30#, #2024-06-30#, 0}))
        Dim v_Args() As Object = {#2024-08-15#, #2020-12-31#, #2024-03-01#, False, Nothing, Nothing}
        Assert.Equal(305, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetAbsReturnNoOfDays", v_Args))
        Assert.Equal(#2024-03-01#, v_Args(4))
        Assert.Equal(#2024-12-31#, v_Args(5))
        v_Args = {#2024-11-15#, #2020-12-31#, #2024-10-01#, True, Nothing, Nothing}
        Assert.Equal(456, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetAbsReturnNoOfDays", v_Args))
        Assert.Equal(#2025-12-31#, v_Args(5))
        v_Args = {#2024-08-15#, #2020-12-31#, #2020-05-01#, False, Nothing, Nothing}
        Assert.Equal(366, ServiceHostFixture.CallPrivate(r_Index.GetType(), r_Index, "GetAbsReturnNoOfDays", v_Args))
        Assert.Equal(#2023-12-31#, v_Args(4))
    End Sub

    ''' <summary>D3: a fund's actual cash is its NAV less its pool values, and the "Current Sector Asset" total row
    ''' sums exactly those per-fund figures (NetAssetTran is target less this total).</summary>
    <Fact>
    Public Sub UmbrellaFund_GetFundActualValue_TotalsMatchFundRows()
        ' The constructor reads the company country from the database; GetFundActualValue itself needs only its fields.
        Dim r_UF = Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(ClassUmbrellaFund))
        Dim tFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(ClassUmbrellaFund).GetField("iPoolNo", tFlags).SetValue(r_UF, 2)
        Dim DTTot As New DataTable
        GetType(ClassUmbrellaFund).GetField("DTTotACValPvt", tFlags).SetValue(r_UF, DTTot)
        Dim DTUnit As New DataTable, DTPrice As New DataTable
        For Each sCol In {"CashPool", "Pool2", "NAV"}
            DTUnit.Columns.Add(sCol, GetType(Double))
        Next
        DTUnit.Columns.Add("uFundCode", GetType(String))
        DTPrice.Columns.Add("CashPool", GetType(Double)) : DTPrice.Columns.Add("Pool2", GetType(Double))
        DTUnit.Rows.Add(1000, 500, 2000.004, "F1")
        DTUnit.Rows.Add(300, 100, 700, "F2")
        DTPrice.Rows.Add(1.0, 2.0)
        Dim DT = CType(ServiceHostFixture.CallPrivate(r_UF.GetType(), r_UF, "GetFundActualValue", {DTUnit, DTPrice}), DataTable)
        Assert.Equal(1000.0, CDbl(DT.Rows(0)("Pool2")))
        Assert.Equal(1000.0, CDbl(DT.Rows(0)("CashPool")))
        Assert.Equal(500.0, CDbl(DT.Rows(1)("CashPool")))
        Assert.Equal(1200.0, CDbl(DTTot.Rows(0)("Pool2")))
        Assert.Equal(1500.0, CDbl(DTTot.Rows(0)("CashPool")))
    End Sub
End Class
