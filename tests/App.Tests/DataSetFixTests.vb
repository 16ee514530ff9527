Imports System.IO

''' <summary>
''' The typed DataSets written for the program, one job for each kind of mend: a save that finds its one row
''' by the columns that pick it (those the adapter's own queries read it by), not by a column many rows share;
''' the prices of every pool; a money column that carries its fraction to the client; a check procedure called
''' with the parameters it takes; the e-mail log of each mail sent; and a year's holidays up to its last day.
''' Each checks the statement the SQL Server stand-in received.
''' </summary>
<Collection("Service")>
Public Class DataSetFixTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SDFTran_UpdateStrategyStockSdf_SendsTheStrategyAndStockAndKeysTheUpdateOnThem()
        Dim r_DT As New dsSDFTran.aaDORDAVIOStrategyStockSdfDataTable
        r_DT.Rows.Add(25, "STRA", "STK1")
        r_DT.AcceptChanges()
        r_DT.Rows(0)("StrategyPercentage") = 30
        r_DT.Rows.Add(10, "STRA", "STK2")
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) c.UpdateStrategyStockSdf(r_DT),
            "^UPDATE \[aaDORDAVIOStrategyStockSdf\] SET \[StrategyPercentage\] = @StrategyPercentage, \[StrategyCode\] = @StrategyCode, \[StockCode\] = @StockCode WHERE \(\[StrategyCode\] = @Original_StrategyCode\) AND \(\[StockCode\] = @Original_StockCode\) @StrategyPercentage=30, @StrategyCode='STRA', @StockCode='STK1', @Original_StrategyCode='STRA', @Original_StockCode='STK1'$",
            "^INSERT INTO \[aaDORDAVIOStrategyStockSdf\] \(\[StrategyPercentage\], \[StrategyCode\], \[StockCode\]\) VALUES \(@StrategyPercentage, @StrategyCode, @StockCode\) @StrategyPercentage=10, @StrategyCode='STRA', @StockCode='STK2'$"))
    End Sub

    <Fact>
    Public Sub UnitPricing_UpdateUnitPricingInputTrnLimit_UpdatesTheStoredRowOfTheFundAndDate()
        Dim r_DT As New DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        Dim r_Row = r_DT.NewRow()
        For Each r_Column As DataColumn In r_DT.Columns
            r_Row(r_Column) = If(r_Column.DataType Is GetType(Date), CObj(#6/28/2024#), 0)
        Next
        r_Row("qValDate") = #6/28/2024#
        r_Row("qFundCode") = "FUNDA"
        r_Row("UnitsCreated") = 1500
        r_DT.Rows.Add(r_Row)
        r_Host.Give("_Setting", "S_Name|S_Value", "UPSplitFeeCheckDate|01-Jan-2020")
        r_Host.Give("BoAAAUPricingInputTrnLimit", r_DT, "qValDate|qFundCode|UnitsCreated", "2024-06-28|FUNDA|900")
        Dim v_sMesg As String = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUnitPricingService)("UnitPricingService"), Sub(c) v_sMesg = c.UpdateUnitPricingInputTrnLimit(r_DT),
            "^UPDATE \[BoAAAUPricingInputTrnLimit\] SET .* WHERE \(\[qValDate\] = @Original_qValDate\) AND \(\[qFundCode\] = @Original_qFundCode\) .*@UnitsCreated='?1500\b.* @Original_qValDate='2024-06-28(?: 00:00:00)?', @Original_qFundCode='FUNDA'$"))
        Assert.Equal("1 Unit Prcing Input Record Added/Updated", v_sMesg)
    End Sub

    ' Pool P1 of two pools prices CashPool 1.0234 and Pool2 0.9876; the unused Pool3..Pool10 get 1. Fund
    ' UF01 (GAV 1,000,000, 30 % in pool 2, ratio 1) holds 300,000 / 0.9876 units of pool 2 and the rest,
    ' 700,000 / 1.0234, of the cash pool. It has no pricing row for the day.
    <Fact>
    Public Sub AssetClassPricing_ProcessMACPricing_WritesThePoolPricesAndTheUnitHoldings()
        r_Host.Give("sp_GetWorkDay", "WorkDay", "2026-12-16")
        r_Host.Give("sp_CalcACPoolPrice", "Pools|PoolPrice", "CashPool|1.0234", "Pool2|0.9876")
        r_Host.Give("BoAAAACPoolPriceSdf", "ValueDate|qPoolID|CashPool|Pool2", "2026-12-17|P1|1.0234|0.9876")
        r_Host.Give("pBoAAAACPoolDataTrnSelectByDateNPools", "qPoolID|qFundCode|Pools|PoolRatio", "P1|UF01|CashPool|1", "P1|UF01|Pool2|1")
        r_Host.Give("pBoAAAACUnitPricingTrnSelectNAVNStrategy", "uFundCode|GAV|Pool2", "UF01|1000000|30")
        Dim bOK As Boolean
        Dim v_sMesg As String = ""
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAssetClassPricingService)("AssetClassPricingService"), Sub(c) bOK = c.ProcessMACPricing("UF01", #12/17/2026#, 2, v_sMesg, "P1"),
            "^INSERT INTO \[BoAAAACPoolPriceSdf\] \(\[ValueDate\], \[qPoolID\], \[CashPool\], \[Pool2\], .*\[Pool10\], \[ExtraPool\]\) VALUES \(.*\) @ValueDate='2026-12-17 00:00:00', @qPoolID='P1', @CashPool=1\.0234, @Pool2=0\.9876, @Pool3=1, .*@Pool10=1, @ExtraPool=''$",
            "^dbo\.pBoAAAACAssetUnitHoldingHstInsert .*@uFundCode='UF01', @CashPool=683994\.53, @Pool2=303766\.71\b"))
        Assert.True(bOK)
        Assert.Contains("UF01 - No record found!", v_sMesg)
    End Sub

    <Fact>
    Public Sub SDFTran_GetFundByCode_ReadsTheInitialOfferPriceWithItsFraction()
        r_Host.Give("aaDORDAVIOFundSdf", New dsSDFTran.aaDORDAVIOFundSdfDataTable, "qFundCode|FundName|InitOffPrice", "F1|Fund One|0.5")
        Dim r_DT As dsSDFTran.aaDORDAVIOFundSdfDataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) r_DT = c.GetFundByCode("F1"),
                                       "FROM aaDORDAVIOFundSdf WHERE \(qFundCode = @FundCode\) @FundCode='F1'$"))
        Assert.Equal(0.5D, r_DT(0).InitOffPrice)
    End Sub

    <Fact>
    Public Sub SODEOD_CheckTranMV_SendsTheUserTheExceptionFlagAndTheQueue()
        r_Host.Give("sp_GetTranMVCheck", "qFundCode|qStockCode|MarketValue", "FUNDA|STK1|1500000")
        Dim r_DT As DsProRskMo.sp_GetTranMVCheckDataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFSODEODService)("SDFSODEODService"), Sub(c) r_DT = c.CheckTranMV(#12/17/2026#),
            "^dbo\.sp_GetTranMVCheck @AccDate='2026-12-17 00:00:00', @UserID='tester', @AddExc=0, @QueueNo=''$"))
        Assert.Equal("FUNDA", Assert.Single(r_DT.Rows.Cast(Of DataRow)())("qFundCode"))
    End Sub

    ' Two transactions of one temporary ID: each gets its receipt mailed over SMTP and its row in the
    ' e-mail log, sent ("S") with an empty message ID.
    <Fact>
    Public Sub General_EmailNoticeNreceipt_MailsAndLogsEachTransaction()
        Dim v_sFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim r_Mail As New MailServer.Server(0, v_sFolder)
        Directory.CreateDirectory(v_sFolder)
        File.WriteAllText(Path.Combine(v_sFolder, "crAccReceipt.rpt"), "report")
        r_Host.Give("FoDORDAVIOTransactionTrn", "qTempTrnID|qFundCode|FundDesc|Email|AgentName|qAgentCode|AgentEmail",
            "T1|FUNDA|Fund A|inv1@client.my|Agent One|AG1|ag1@agent.my", "T1|FUNDB|Fund B|inv2@client.my|Agent One|AG1|ag1@agent.my")
        r_Host.Give("_Setting", "S_Name|S_Value", "CrystalReportPath|" & v_sFolder & Path.DirectorySeparatorChar)
        r_Mail.Start()
        r_Host.Give("_EmailSetting", "settleID|EmailSubject|EmailAddress|EmailCc|EmailLine1|EmailLine2|EmailLine3|EmailLine4|EmailLine5|EmailHost|EmailUser|EmailPassword|EmailPort",
            "WPAY|Receipt|ops@fund.my|N/A|Dear {Agent}|{qFundCode} receipt attached|-|-|-|127.0.0.1|ops|-|" & r_Mail.Port)
        Try
            Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFGeneralService)("SDFGeneralService"), Sub(c) c.EmailNoticeNreceipt("T1"),
                "^INSERT INTO _EmailNotification .* @EmailTo='inv1@client\.my', .*@Status='S', .*@MsgId='', @StatusReason='', @ReportType='Receipt', @FundCode='FUNDA'$",
                "^INSERT INTO _EmailNotification .* @EmailTo='inv2@client\.my', .*@Status='S', .*@MsgId='', @StatusReason='', @ReportType='Receipt', @FundCode='FUNDB'$"))
        Finally
            r_Mail.Stop()
            Directory.Delete(v_sFolder, True)
        End Try
        Assert.Equal({"inv1@client.my", "inv2@client.my"}, r_Mail.Messages.Select(Function(m) m.Message.To.ToString()))
    End Sub

    ' The stand-in evaluates no range condition: the statement's range is what counts.
    <Fact>
    Public Sub Common_GetHoliday_AsksForTheYearUpToThe31stOfDecember()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFCommonService)("SDFCommonService"), Sub(c) c.GetHoliday("MY", "KL", 2026),
            "FROM\s+aaDORDAVIOHolidaySdf\s+WHERE\s+\(qCountryID = @qCountryID\) AND \(qStateID = @qStateID\) AND \(HolidayDate >= @StartDate\) AND \(HolidayDate <= @EndDate\) @qCountryID='MY', @qStateID='KL', @StartDate='2026-01-01 00:00:00', @EndDate='2026-12-31 00:00:00'$"))
    End Sub
End Class
