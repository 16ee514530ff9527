Imports System.Reflection

''' <summary>
''' Limits (limit engine, vetoes, breach approvals, temp drafts, audit attributes) and cash, FX, IRS and LNK:
''' one call per job over the wire, then the DB-free rules they rest on.
''' </summary>
<Collection("Service")>
Public Class LimitAndCashTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    ' With no veto rows the stock passes with an empty veto; an "equal" veto whose stock value differs
    ' from the fund's fails it, named in the veto, while an equal one passes.
    <Fact>
    Public Sub LimitEngine_GetVetoByFundStock_PassesWithNoVeto_FailsOnAnEqualVetoTheStockMisses()
        Dim r_Channel = r_Host.Channel(Of ILimitEngineService)("LimitEngineService")
        Dim v_sVeto As String = "X"
        Dim v_bPass As Boolean = False
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) v_bPass = c.GetVetoByFundStock("F1", "S1", v_sVeto, "EQT"),
            "^dbo\.pv_VetoFund_VetoStockSelectByFundCodeStockCode @VetoFund='F1', @VetoStock='S1'"))
        Assert.True(v_bPass)
        Assert.Equal("", v_sVeto)
        r_Host.Give("pv_VetoFund_VetoStockSelectByFundCodeStockCode", "Ve_VetoType|VF_Veto|VF_Value|VS_Value", "1|Sector|5|5", "1|Shariah|1|0")
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) v_bPass = c.GetVetoByFundStock("F1", "S1", v_sVeto, "EQT")))
        Assert.False(v_bPass)
        Assert.Equal("Shariah", v_sVeto)
    End Sub

    ' A grid of cash deals is checked against the limits of each row's own close cycle, so a fund on
    ' cycle 1 is checked as at that cycle's last business day whatever the first row's fund; an empty grid
    ' has no breaches.
    <Fact>
    Public Sub LimitEngine_GetBreachDetails_DataTable_ChecksEachRowAtItsOwnCycle_AnEmptyGridHasNoBreaches()
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate", "0|2024-03-05|2024-03-04", "1|2024-03-04|2024-03-01")
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|FundCycle", "F1|1", "F0|0")
        r_Host.Give("aaDORDAVIOSecuritySdf", "qStockCode|StockCycle", "C1|0")
        Dim r_Grid As New DataTable("Grid")
        r_Grid.Columns.Add("Selection", GetType(Boolean))
        For Each v_sCol In {"qFundCode", "qStockCode", "Total", "LimitRuleMax", "LimitThreshold", "ExchgRateSF", "Tenure", "LimitTenor", "TempTranID"}
            r_Grid.Columns.Add(v_sCol, GetType(String))
        Next
        r_Grid.Rows.Add(True, "F1", "C1", 100, 50, 50, 1, 0, 0, "T1")
        r_Grid.Rows.Add(True, "F0", "C1", 100, 50, 50, 1, 0, 0, "T2")
        Dim r_Channel = r_Host.Channel(Of ILimitEngineService)("LimitEngineService")
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) r_DT = c.GetBreachDetails_DataTable(r_Grid, "", "B", "A", 0, "CSH"),
            "^dbo\.sp_LimitEngine @[A-Za-z]+='2024-03-01 00:00:00', @[A-Za-z]+='F1'",
            "^dbo\.sp_LimitEngine @[A-Za-z]+='2024-03-04 00:00:00', @[A-Za-z]+='F0'"))
        Assert.Empty(r_DT.Rows)
        r_Grid.Clear()
        Assert.Null(r_Host.AssertSends(r_Channel, Sub(c) r_DT = c.GetBreachDetails_DataTable(r_Grid, "", "B", "A", 0, "CSH")))
        Assert.Empty(r_DT.Rows)
    End Sub

    <Fact>
    Public Sub LimitEngine_GetBreachAprTrnByBreachID_SelectsTheBreachAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ILimitEngineService)("LimitEngineService"), Sub(c) r_DT = c.GetBreachAprTrnByBreachID("BR1"),
            "FROM _FoDORDAVIOBreachAprTrn WHERE \(\[qBreachID\] = @qBreachID\) @qBreachID='BR1'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    <Fact>
    Public Sub LimitEngine_GetFoTempWorkingTrnByTempTrnID_SelectsTheDraftAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ILimitEngineService)("LimitEngineService"), Sub(c) r_DT = c.GetFoTempWorkingTrnByTempTrnID("T1"),
            "FROM\s+FoTempWorkingTrn\s+WHERE qTempTrnID = @TempTrnID @TempTrnID='T1'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    ' Generating the audit attributes runs the procedure for the process and tells the caller it succeeded.
    <Fact>
    Public Sub LimitEngine_GenRadarAuditAttributes_RunsTheProcedureAndAnswersTrue()
        Dim v_bDone As Boolean = False
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ILimitEngineService)("LimitEngineService"), Sub(c) v_bDone = c.GenRadarAuditAttributes(3),
            "^dbo\.sp_RadarAuditGenAttributes @Process=3"))
        Assert.True(v_bDone)
    End Sub

    ' The table and the values sent, whatever columns its conditions name.
    <Fact>
    Public Sub Cash_DownloadPlacement_SelectsTheCallersPlacementsAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICashService)("CashService"), Sub(c) r_DT = c.DownloadPlacement("CO1", #1/2/2024#, "CP1", "F1", 0, "MYR", ServiceHostFixture.User),
            "FROM FoCshPositionTrn\b.* @CompanyID='CO1', @PlaceDate='2024-01-02 00:00:00', @qCPCode='CP1', @Fund='F1', (@OmnibusFlag=0, )?@Currency='MYR', @User='tester'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    <Fact>
    Public Sub RadarCash_GetCashProjection_RunsspGenCashProjectionAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarCashService)("RadarCashService"), Sub(c) r_DT = c.GetCashProjection(#1/2/2024#, "F1", 1),
            "^dbo\.sp_GenCashProjection .*@BizDate='2024-01-02 00:00:00', @Cycle=1, @qFundCode='F1'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    ' The transfer fund F2 places the stock (RP, settled at once) on the business date of the stock's own
    ' cycle (1) at the rate fn_GetAExchgRate answers, books the interest as a two-line journal and credits the
    ' capital (face value plus interest) to F2, then draws the same from F1. A zero rate is passed: the
    ' withdrawal negates the caller's rate, and a rate below 0 is refused. Each leg runs, and the call
    ' answers True. The capital legs both book CR under the credit's ID. F2 keeps USD, so the placement's
    ' cost is 100,000 MYR / 4.2 in its currency; nothing is stored, so the settlement reads the placement
    ' from the row given here, and both journal lines draw the same GLKey.
    <Fact>
    Public Sub Cash_ExecuteUpliftProcess_PlacesInTheTransferFund_BooksTheInterestAndBothCapitalLegs_AndAnswersTrue()
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|qCPCode|FundCurrency|FXSource|FundCycle|ExchangeGnLFlag|PaymentEntityLoc|PaymentEntityFor", "F2|F2|USD|1|1|0|PE1|PE2", "F1|F1|MYR|1|1|0|PE1|PE2")
        r_Host.Give("aaDORDAVIOSecuritySdf", "StockCycle|qStockCode|StockCurrency", "1|S1|MYR")
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "0|2024-01-02|2023-12-29|2023-12-28", "1|2024-01-03|2024-01-02|2023-12-29")
        r_Host.Give("fn_GetAExchgRate", "Expr1", "4.2")
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|ResetByYear|FinYear|NoOfYear|ResetByMth|FinMth|RunNoLength|CurRunNo",
                    "CSH|-|1|2024|2|0|1|5|12", "MAN|-|1|2024|2|0|1|5|30", "JV|-|1|2024|2|0|1|5|40", "STM|-|1|2024|2|0|1|5|50", "VCH|-|1|2024|2|0|1|5|60")
        r_Host.Give("spGetTranInvType", "qInvType", "HFT")
        r_Host.Give("spGetTranValMethod", "ValMethod", "FV")
        r_Host.Give("fn_GetTrnAccGLCode", "qAssestAccType|Acc_TranSCControl|Acc_TranSCNetProceed|Acc_TranProceed|Acc_TranCapital|Acc_TranTI|Acc_TranGain|Acc_TranAmortAccre|Acc_TranPreAcq|Acc_TranExpenses|Acc_TranFXGnL|Acc_TranDbCust|Acc_TranCrCust",
                    "CSH|1-MYR-10|1-MYR-11|1-MYR-12|1-MYR-13|1-MYR-14|1-MYR-15|1-MYR-16|1-MYR-17|1-MYR-18|1-MYR-19|1-MYR-20|1-MYR-21")
        r_Host.Give("aaDORDAVIOTransactionSdf", "qTrnCode", "RP", "CR")
        r_Host.Give("aaDORDAVIOProductTypeSdf", "qProductType", "CSH")
        r_Host.Give("aaDORDAVIOTranMethodSdf", "qTranMethod", "1")
        r_Host.Give("aaDORDAVIOCounterPartySdf", "qCPCode", "CP1")
        r_Host.Give("BoDORDAVIOPositionTrn", New DsProGenBo.BoDORDAVIOPositionTrnDataTable, "qEventTrxID|qTrnCode|qProductType|qFundCode|qStockCode|qBankAccNo|qInvType|SettCurrency|TranProceed|SCNetProceed|AccSCNetProceed|AccProceed",
                    "CSH-2400012|RP|CSH|F2|S1|B2|HFT|MYR|-23809.52|-100000|1-MYR-11|1-MYR-12")
        r_Host.Give("fn_GetSettAccGLCode", "Acc_SettBankGL|Acc_SettFXGainsGL|Acc_SettGL|Acc_SettCostGL", "1-MYR-30|1-MYR-31|1-MYR-32|1-MYR-33")
        r_Host.Give("sp_GetWeekDays", "WeekDays|BeginDate|NoOfDay", "2024-01-03|2024-01-04|-1", "2024-01-04|2024-01-03|1")
        Dim v_sErr As String = ""
        Dim v_bDone As Boolean = True
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICashService)("CashService"),
            Sub(c) v_bDone = c.executeUpliftProcess("RW", "M1", "S1", 0.05, 100000, False, #1/2/2024#, #1/2/2024#, #4/1/2024#, "CP1", 1, "F1", "CU1", "B1", "MYR",
                                          100000, 100000, 100000, 0, 100000, 100000, "", 2500, True, "F2", "CP1", "B2", #1/2/2024#, "", ServiceHostFixture.User, #1/2/2024#, v_sErr),
            "FROM aaDORDAVIOFundSdf WHERE qCPCode = @KeyRecord\s+@KeyRecord='F2'", "^SELECT StockCycle FROM aaDORDAVIOSecuritySdf WHERE qStockCode = @KeyRecord\s+@KeyRecord='S1'",
            "dbo\.fn_GetAExchgRate\(.* @ExRateDate='2024-01-03 00:00:00', .*@PriceCurr='MYR', .*@ExchgMethod='F', .*@FxSource=1$",
            "^INSERT INTO \[BoDORDAVIOPositionTrn\] .*@qEventTrxID='CSH-2400012', @qTrnCode='RP'.*@qFundCode='F2', .*@AccDate='2024-01-03 00:00:00', .*@qBankAccNo='B2', .*@ExchgRateSF=4\.2, @TranYTM=0\.05, .*@UnitFaceValue=100000, .*@CostSC=100000, @CostFC=23809\.52, ",
            "^INSERT INTO \[BoDORDAVIOSettlementTrn\] .*@qEventTrxID='CSH-2400012', .*@SettleBankAcc='B2', @BankedAmt=-100000, ",
            "^INSERT INTO \[BoDORDAVIOManualJournalTrn\] .*@JournalID='JV-2400040', @GLCode='0-F2-MYR-102101', .*@AccDate='2024-01-02 00:00:00', .*@Amount=2500, ",
            "^INSERT INTO \[BoDORDAVIOManualJournalTrn\] .*@JournalID='JV-2400040', @GLCode='0-F2-MYR-632101', .*@AccDate='2024-01-02 00:00:00', .*@Amount=-2500, ",
            "^INSERT INTO \[BoDORDAVIOPositionTrn\] .*@qEventTrxID='CSH-2400012I', @qTrnCode='CR'.*@qFundCode='F2', .*@qBankAccNo='B2', .*@UnitFaceValue=102500, .*@CostFC=-102500, .*@qMasterID='F2\*S1'",
            "^INSERT INTO \[BoDORDAVIOPositionTrn\] .*@qEventTrxID='CSH-2400012I', @qTrnCode='CR'.*@qFundCode='F1', .*@qBankAccNo='B1', .*@UnitFaceValue=102500, .*@CostFC=-102500, .*@qMasterID='F1\*S1'"))
        Assert.True(v_bDone)
    End Sub

    ' A charge posts its two legs, 710102 and 500000, under one JV number, drawn once for both.
    <Fact>
    Public Sub Cash_UploadBankChargestoMJ_PostsBothLegsOfAChargeUnderOneJournal()
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "0|2024-01-02|2023-12-29|2023-12-28")
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|ResetByYear|FinYear|NoOfYear|ResetByMth|FinMth|RunNoLength|CurRunNo", "MAN|-|1|2024|2|0|1|5|30", "JV|-|1|2024|2|0|1|5|40")
        Dim r_DT As New DsProCshBo.sp_CalcBankChargesDataTable
        CType(r_DT, DataTable).Rows.Add("N/A", "CP1", "F1", "F01", 25.5)
        Dim iFrom As Integer = r_Host.Sql.Statements.Length
        Dim v_bDone As Boolean
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICashService)("CashService"), Sub(c) v_bDone = c.UploadBankChargestoMJ(r_DT, #1/3/2024#, "C1", "MYR", "RP"),
            "^INSERT INTO \[BoDORDAVIOManualJournalTrn\] .*@JournalID='JV-2400040', @GLCode='0-F01-MYR-710102', .*@Amount=25\.5, ",
            "^INSERT INTO \[BoDORDAVIOManualJournalTrn\] .*@JournalID='JV-2400040', @GLCode='0-F01-MYR-500000', .*@Amount=-25\.5, "))
        Assert.True(v_bDone)
        Assert.Single(r_Host.Sql.Statements.Skip(iFrom).Where(Function(s) s.StartsWith("UPDATE [aaDORDAVIORunningNoPrefSdf]") AndAlso s.Contains("@qPrefix='JV'")))
    End Sub

    ' The day's US rows of another pool fund (P2) keep their transaction and settlement: only those of
    ' the pool fund uploaded (P1) are cleared before its rows are posted again (the roll of its fund after
    ' that needs rows this test doesn't give).
    <Fact>
    Public Sub RadarCash_UploadCashPoolFund_ClearsOnlyThePoolFundsRowsOfTheDay()
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "0|2024-01-02|2023-12-29|2023-12-28")
        r_Host.Give("BoDORDAVIOPositionTrn", New DsProGenBo.BoDORDAVIOPositionTrnDataTable, "qEventTrxID|qTrnCode|TradeDate|qFundCode|qStockCode|SettleID", "UT-1|US|2024-01-02|F1|P1|STL-1", "UT-2|US|2024-01-02|F2|P2|STL-2")
        r_Host.Give("BoDORDAVIOSettlementTrn", New DsProGenBo.BoDORDAVIOSettlementTrnDataTable, "qSettleID|qEventTrxID", "STL-1|UT-1", "STL-2|UT-2")
        Dim r_DT As New DataTable("Pool")
        r_DT.Columns.Add("Select", GetType(Boolean))
        r_DT.Rows.Add(False)
        Dim iFrom As Integer = r_Host.Sql.Statements.Length
        r_Host.AssertSends(r_Host.Channel(Of IRadarCashService)("RadarCashService"), Sub(c) c.UploadCashPoolFund(0, 0, "P1", 1, "MYR", r_DT),
            "^DELETE FROM \[BoDORDAVIOSettlementTrn\] .*@Original_qSettleID='STL-1'", "^DELETE FROM BoDORDAVIOPositionTrn .*@Original_qEventTrxID='UT-1'")
        Assert.DoesNotContain(r_Host.Sql.Statements.Skip(iFrom), Function(s) s.StartsWith("DELETE") AndAlso (s.Contains("'STL-2'") OrElse s.Contains("'UT-2'")))
    End Sub

    <Fact>
    Public Sub Cash_ListCashReservationTrn_SelectsTheFundsDayAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICashService)("CashService"), Sub(c) r_DT = c.ListCashReservationTrn("F1", #1/2/2024#),
            "FROM BoDORDAVIOCashReservationTrn WHERE ReserveDate = @ReserveDate AND qFundCode = @qFundCode @ReserveDate='2024-01-02 00:00:00', @qFundCode='F1'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    <Fact>
    Public Sub Cash_GetCshMaturityForNorrotor_SelectsTheMaturityAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICashService)("CashService"), Sub(c) r_DT = c.GetCshMaturityForNorrotor("F1", "CP1", #1/2/2024#, #4/1/2024#, 100000, 0.05, "MYR"),
            "FROM BoDORDAVIOPositionTrn AS mt .* @CPCode='CP1', @FundCode='F1', @TradeDate='2024-01-02 00:00:00', @MaturityDate='2024-04-01 00:00:00', @UFV=100000, @InterestRate=0.05, @Currency='MYR'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    ' The fund's bank details as the client read and then edited them are written again once the stored
    ' rows are deleted, with the edited values.
    <Fact>
    Public Sub Cash_SaveFundBankDetail_WritesTheEditedRowsAgain()
        Dim r_DT As New DsProCshFo._FoCshBankDetailDataTable
        Dim r_Row = r_DT.NewRow()
        For Each r_Col As DataColumn In r_DT.Columns
            r_Row(r_Col) = If(r_Col.DataType Is GetType(String), "", If(r_Col.DataType Is GetType(Date), CObj(#6/28/2024#), Convert.ChangeType(0, r_Col.DataType)))
        Next
        r_Row("qFundCode") = "F1"
        r_Row("qCurrencyCode") = "MYR"
        r_DT.Rows.Add(r_Row)
        r_DT.AcceptChanges()
        r_DT(0).CapitalInOut = 5000
        Dim v_bDone As Boolean = False
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ICashService)("CashService"), Sub(c) v_bDone = c.SaveFundBankDetail(r_DT, "F1", "MYR"),
            "^INSERT INTO \[_FoCshBankDetail\] .*@qFundCode='F1', .*@CapitalInOut=5000, @qCurrencyCode='MYR', "))
        Assert.True(v_bDone)
    End Sub

    ' Every row books under the one PCL group number, each under an FRX number (the stand-in keeps no
    ' running number, so both draw FRX-2400041). XP books the first currency against the settle currency;
    ' XS the reverse, its net less the wholesale profit.
    <Fact>
    Public Sub Processing_FRXBatchUpload_BooksEachRowUnderOneGroupRunNumber()
        GiveFRXBooking()
        Dim r_DT = FRXRows()
        r_DT.Rows.Add("USD/MYR", "XS", "F1", "CP1", "", "", 4700, 1000, 4.7, 10, #1/2/2024#, #1/4/2024#)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IProcessingService)("ProcessingService"), Sub(c) c.FRXBatchUpload(r_DT, False, False),
            "^UPDATE \[aaDORDAVIORunningNoPrefSdf\] .*@CurRunNo=8, .*@qPrefix='PCL'",
            "^INSERT INTO \[BoDORDAVIOPositionTrn\] .*@qEventTrxID='FRX-2400041', @qTrnCode='XP'.*@qStockCode='CUR\*MYR\*USD\*CP1', .*@ExchgRateSF=4\.7, .*@UnitFaceValue=1000, .*@CostSC=1000, @CostFC=4700, .*@SCNetProceed=1000, .*@TranProceed=4700, .*@TranBuyCapital=-4700, .*@CustodianCode='CUST1', .*@ParcelID='PCL-2400007'",
            "^INSERT INTO \[BoDORDAVIOPositionTrn\] .*@qEventTrxID='FRX-2400041', @qTrnCode='XS'.*@WSProfit=10, @WSSettledValue=4690, .*@UnitFaceValue=-1000, .*@CostSC=-1000, @CostFC=-4700, .*@SCNetProceed=-1000, .*@TranBuyCapital=4700, .*@ParcelID='PCL-2400007'"))
    End Sub

    <Fact>
    Public Sub RadarPortFolio_LoadIRSHoldingbyStock_SelectsTheStocksHoldingsAndAnswersNoRows()
        Dim r_DT As DataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarPortFolioService)("RadarPortFolioService"), Sub(c) r_DT = c.LoadIRSHoldingbyStock("IRS1", "MYR", #1/2/2024#, 0),
            "FROM BoDORDAVIOPositionMstHst AS Mst .*\(Mst\.qStockCode = @StockCode\).* @StockCode='IRS1'"))
        Assert.Empty(r_DT.Rows)
    End Sub

    ' Status codes map to instruction states; anything else, lower case included, gives "".
    <Fact>
    Public Sub RadarDerivative_GetLNKStatusDesc_MapsEveryUploadCode()
        Dim r_Channel = r_Host.Channel(Of IRadarDerivativeService)("RadarDerivativeService")
        Dim v_sCodes() As String = {"I", "O", "F", "C", "ND", "OV", "f", "X"}
        Dim v_sDescs = v_sCodes.Select(Function(s) r_Host.Call(r_Channel, Function(c) c.GetLNKStatusDesc(s))).ToArray()
        Assert.Equal(New String() {"PENDING", "IN_QUEUE", "DONE", "CANCELLED", "NOT_DONE", "OVER_NIGHT", "", ""}, v_sDescs)
    End Sub

    ' A new order saved with code I sets its instruction to PENDING.
    <Fact>
    Public Sub RadarDerivative_SaveLNKFoTrn_NewOrderWithCodeI_SetsItsInstructionPending()
        r_Host.Give("FoDORDAVIOInstructionTrn", New DsProGenFo.FoDORDAVIOInstructionTrnDataTable, "qInstructionID|Status", "INS1|NEW")
        Dim v_bSaved As Boolean = False
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarDerivativeService)("RadarDerivativeService"),
            Sub(c) v_bSaved = c.SaveLNKFoTrn("LNK1", "ORD1", "F1", "MYR", "USD", "S1", #1/2/2024#, #1/2/2024#, #2/2/2024#, #2/5/2024#, #2/5/2024#, 30,
                                           100000, 3.5, 3.5, 4.7, 4.8, 100000, 0, 0, "R1", "CP1", "", "I", 0, "B1", "INS1", "D1", "USD/MYR",
                                           "MYR", 1, "USD", 0, "V1", "DCI", "LP", 0, 0, 1),
            "^UPDATE \[FoDORDAVIOInstructionTrn\] .*@Status='PENDING'"))
        Assert.True(v_bSaved)
    End Sub

    ' ClassFX.FRXBatchUpload (no service calls it) takes Amt as the buy amount of an XP row and
    ' SettleAmt for any other code, both without their signs, and books with no group number.
    <Fact>
    Public Sub ClassFX_FRXBatchUpload_SwapsTheAmountsOfAnXSRowAndIgnoresTheirSigns()
        GiveFRXBooking()
        Dim r_DT As New DataTable("FRX")
        For Each v_sCol In {"qCurrencyPair", "qTrnCode", "qFundCode", "qCPCode", "Remarks"}
            r_DT.Columns.Add(v_sCol, GetType(String))
        Next
        For Each v_sCol In {"Amt", "SettleAmt", "ExRate"}
            r_DT.Columns.Add(v_sCol, GetType(Double))
        Next
        r_DT.Columns.Add("TradeDate", GetType(Date))
        r_DT.Columns.Add("SettleDate", GetType(Date))
        r_DT.Rows.Add("USD/MYR", "XS", "F1", "CP1", "", 1000, -4700, 4.7, #1/2/2024#, #1/4/2024#)
        Dim iFrom As Integer = r_Host.Sql.Statements.Length
        Call New ClassFX().FRXBatchUpload(r_DT)
        Assert.Contains(r_Host.Sql.Statements.Skip(iFrom), Function(s) Text.RegularExpressions.Regex.IsMatch(s,
            "^INSERT INTO \[BoDORDAVIOPositionTrn\] .*@qEventTrxID='FRX-2400041', @qTrnCode='XS'.*@UnitFaceValue=-1000, .*@SCNetProceed=-1000, .*@TranBuyCapital=4700, .*@ParcelID=''"))
    End Sub

    ' A purchase ("I...") rolls the trade into the master, then derives expenses, gross, gains and FX
    ' rounding from the fees and rate.
    <Fact>
    Public Sub ClassIRS_CalcValue_PurchaseDerivesExpensesGrossGainsAndFX()
        Dim r_Trn = NewTrn("IP", 1000, -1000, -1000, -499.99)
        r_Trn.VAT = 2 : r_Trn.StampDuty = 3 : r_Trn.ClearingFee = 1 : r_Trn.BrokerageFee = 4
        Dim r_Mst = NewMst(500, -200, -100)
        ServiceHostFixture.CallPrivate(GetType(ClassIRS), New ClassIRS, "CalcValue", r_Trn, r_Mst, Nothing, True)
        Assert.Equal(1500D, CDec(r_Mst.UnitFaceValue))
        Assert.Equal(-1200D, CDec(r_Mst.CostSC))
        Assert.Equal(-599.99D, CDec(r_Mst.CostFC))
        Assert.Equal(1500D, CDec(r_Trn.CummFV))
        Assert.Equal(-599.99D, CDec(r_Trn.CummCost))
        Assert.Equal(5D, CDec(r_Trn.TranExpenses))         ' (2 + 3 + 1 + 4) / 2
        Assert.Equal(-990D, CDec(r_Trn.SCGrossProceed))    ' -1000 + 10
        Assert.Equal(505D, CDec(r_Trn.TranGains))          ' 1000 / 2 + 5
        Assert.Equal(-0.01D, CDec(r_Trn.TranFXGnL))        ' -1000 / 2 + 499.99
    End Sub

    ' An "X..." code only carries the face value; without ov_bCalcTrn only the master moves.
    <Fact>
    Public Sub ClassIRS_CalcValue_XCodeCarriesFaceOnly_AndNoCalcMovesOnlyTheMaster()
        Dim r_Trn = NewTrn("XS", -300, -1000, -1000, -500)
        r_Trn.CummFV = 7 : r_Trn.TranGains = 9
        Dim r_Mst = NewMst(500, -200, -100)
        ServiceHostFixture.CallPrivate(GetType(ClassIRS), New ClassIRS, "CalcValue", r_Trn, r_Mst, Nothing, True)
        Assert.Equal(200D, CDec(r_Trn.CummFV))
        Assert.Equal(9D, CDec(r_Trn.TranGains))

        r_Trn = NewTrn("IP", 100, -1000, -1000, -500)
        r_Trn.CummFV = 7
        r_Mst = NewMst(500, -200, -100)
        ServiceHostFixture.CallPrivate(GetType(ClassIRS), New ClassIRS, "CalcValue", r_Trn, r_Mst, Nothing, False)
        Assert.Equal(600D, CDec(r_Mst.UnitFaceValue))
        Assert.Equal(7D, CDec(r_Trn.CummFV))
    End Sub

    ' The zero rate is interpolated on days purchase->NCD and discounts over days valuation->NCD;
    ' basis 1 compounds by frequency, other bases are simple.
    <Fact>
    Public Sub ClassDerivative_GetDiscountFactor_InterpolatesAndDiscounts()
        Dim dtBuy As Date = #1/1/2024#
        Dim dtNCD As Date = dtBuy.AddDays(120)
        ' 120 days: bid 3.0 + 30 * 0.6 / 90 = 3.2; (1 + 0.032 / 4) ^ (-4 * 90 / 365)
        Assert.Equal(0.992172, DiscountFactor("1", dtBuy, dtBuy.AddDays(30), dtNCD, 4, "BID"), 6)
        ' offer 3.2 + 0.2 = 3.4; 1 / (1 + 0.034 * 90 / 365); the side ignores case
        Assert.Equal(0.991686, DiscountFactor("0", dtBuy, dtBuy.AddDays(30), dtNCD, 4, "offer"), 6)
    End Sub

    ' No discounting beyond the last tenor, before the first, or for a side that is neither BID nor OFFER.
    <Fact>
    Public Sub ClassDerivative_GetDiscountFactor_IsOneOutsideTheCurveOrForAnUnknownSide()
        Dim dtBuy As Date = #1/1/2024#
        Assert.Equal(1.0, DiscountFactor("1", dtBuy, dtBuy, dtBuy.AddDays(400), 4, "BID"))
        Assert.Equal(1.0, DiscountFactor("1", dtBuy, dtBuy, dtBuy.AddDays(30), 4, "BID"))
        Assert.Equal(1.0, DiscountFactor("1", dtBuy, dtBuy, dtBuy.AddDays(120), 4, "MID"))
    End Sub

    ''' <summary>The business date of cycle 0 and the PCL (group) and FRX running-number prefixes that RiskkRunNo reads.</summary>
    Private Sub GiveRunNumbers()
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "0|2024-01-02|2023-12-29|2023-12-28")
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|ResetByYear|FinYear|NoOfYear|ResetByMth|FinMth|RunNoLength|CurRunNo",
                    "PCL|-|1|2024|2|0|1|5|7", "FRX|-|1|2024|2|0|1|5|41")
    End Sub

    ''' <summary>
    ''' What booking an FX deal of fund F1 (MYR, cycle 0) with CP1 reads: run numbers, the deal's security, the
    ''' custodian of the settle currency's country, investment type, GL codes, valuation method and the codes
    ''' the transaction is checked against.
    ''' </summary>
    Private Sub GiveFRXBooking()
        GiveRunNumbers()
        r_Host.Give("aaDORDAVIOSecuritySdf", "qStockCode|StockCycle", "CUR*MYR*USD*CP1|0")
        r_Host.Give("aaDORDAVIOCurrencySdf", "qCountryID|qCurrencyCode", "MY|MYR", "US|USD")
        r_Host.Give("aaDORDAVIOCustodianSdf", "qCPCode|qFundCode|qCountryID", "CUST1|F1|MY")
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|FundCycle|FundCurrency|PaymentEntityLoc|PaymentEntityFor", "F1|0|MYR|PE1|PE2")
        r_Host.Give("spGetTranInvType", "qInvType", "HFT")
        r_Host.Give("fn_GetTrnAccGLCode", "qAssestAccType|Acc_TranSCControl|Acc_TranSCNetProceed|Acc_TranProceed|Acc_TranCapital|Acc_TranTI|Acc_TranGain|Acc_TranAmortAccre|Acc_TranPreAcq|Acc_TranExpenses|Acc_TranFXGnL|Acc_TranDbCust|Acc_TranCrCust",
                    "CSH|1-MYR-10|1-MYR-11|1-USD-12|1-USD-13|1-MYR-14|1-MYR-15|1-MYR-16|1-MYR-17|1-MYR-18|1-MYR-19|1-MYR-20|1-MYR-21")
        r_Host.Give("aaDORDAVIOTransactionSdf", "qTrnCode", "XP", "XS")
        r_Host.Give("aaDORDAVIOProductTypeSdf", "qProductType", "FRX")
        r_Host.Give("aaDORDAVIOCounterPartySdf", "qCPCode", "CP1")
        r_Host.Give("spGetTranValMethod", "ValMethod", "FV")
    End Sub

    Private Shared Function FRXRows() As DataTable
        Dim r_DT As New DataTable("FRX")
        For Each v_sCol In {"CurrencyPair", "qTrnCode", "qFundCode", "qCPCode", "Remarks", "qStockCode"}
            r_DT.Columns.Add(v_sCol, GetType(String))
        Next
        For Each v_sCol In {"BuyAmt", "SellAmt", "ExchgRateRetail", "WSProfit"}
            r_DT.Columns.Add(v_sCol, GetType(Double))
        Next
        r_DT.Columns.Add("TradeDate", GetType(Date))
        r_DT.Columns.Add("SettleDate", GetType(Date))
        r_DT.Rows.Add("USD/MYR", "XP", "F1", "CP1", "", "", 1000, 4700, 4.7, 0, #1/2/2024#, #1/4/2024#)
        Return r_DT
    End Function

    Private Shared Function NewTrn(ByVal v_sTrnCode As String, ByVal v_dUFV As Decimal, ByVal v_dNet As Decimal, ByVal v_dCostSC As Decimal, ByVal v_dCostFC As Decimal) As Object
        Dim r_Trn As Object = NewRow("DsProGenBo+BoDORDAVIOPositionTrnDataTable")
        r_Trn.qTrnCode = v_sTrnCode : r_Trn.UnitFaceValue = v_dUFV : r_Trn.SCNetProceed = v_dNet
        r_Trn.CostSC = v_dCostSC : r_Trn.CostFC = v_dCostFC : r_Trn.ExchgRateSF = 2
        Return r_Trn
    End Function

    Private Shared Function NewMst(ByVal v_dUFV As Decimal, ByVal v_dCostSC As Decimal, ByVal v_dCostFC As Decimal) As Object
        Dim r_Mst As Object = NewRow("DsProGenBo+BoDORDAVIOPositionMstHstDataTable")
        r_Mst.UnitFaceValue = v_dUFV : r_Mst.CostSC = v_dCostSC : r_Mst.CostFC = v_dCostFC
        Return r_Mst
    End Function

    ''' <summary>Tenors 90/180/365 days: bid 3.0/3.6/4.0, offer 3.2/3.8/4.2, deltas the per-day slope to the next.</summary>
    Private Shared Function DiscountFactor(ByVal v_sBasis As String, ByVal v_dtBuy As Date, ByVal v_dtVal As Date, ByVal v_dtNCD As Date, ByVal v_iFreq As Integer, ByVal v_sSide As String) As Double
        Dim r_Der As New ClassDerivative
        Dim r_Curve As New DataTable("ZeroRateTable")
        r_Curve.Columns.Add("Tenor", GetType(Integer))
        For Each v_sCol In {"Bid", "Offer", "BidDelta", "OfferDelta"}
            r_Curve.Columns.Add(v_sCol, GetType(Double))
        Next
        r_Curve.Rows.Add(90, 3.0, 3.2, 0.6 / 90, 0.6 / 90)
        r_Curve.Rows.Add(180, 3.6, 3.8, 0.4 / 185, 0.4 / 185)
        r_Curve.Rows.Add(365, 4.0, 4.2, 0, 0)
        Dim r_Row As DataRow = NewRow("dsSDFDer+pvaaDerSecurityPDFSelectDataTable")
        r_Row("Basis") = v_sBasis
        r_Row.Table.Rows.Add(r_Row)
        GetType(ClassDerivative).GetField("DTZRate", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(r_Der, r_Curve)
        GetType(ClassDerivative).GetField("DT_DevDetail", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(r_Der, r_Row.Table)
        Return CDbl(ServiceHostFixture.CallPrivate(r_Der.GetType(), r_Der, "GetDiscountFactor", v_dtBuy, v_dtVal, v_dtNCD, v_iFreq, v_sSide))
    End Function

    ''' <summary>A new detached row of the App's typed table v_sTable (the test project has no DataSetExtensions).</summary>
    Private Shared Function NewRow(ByVal v_sTable As String) As DataRow
        Return CType(Activator.CreateInstance(GetType(ClassIRS).Assembly.GetType("RiskkSvc." & v_sTable, True)), DataTable).NewRow()
    End Function

End Class
