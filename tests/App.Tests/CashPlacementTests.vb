''' <summary>
''' The cash placements and proposed deals: what a Norrotor placement (ClassCash.NorrotorCashPlacementProcessing)
''' books in FoCshPositionTrn and an uploaded proposal in FoCshProposeTrn, checked on the statement the SQL
''' Server stand-in received.
''' </summary>
<Collection("Service")>
Public Class CashPlacementTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    ' A placement of flag N (USD 500,000 with CPX for fund F1, 3.25% for 90 days) books an RP row under its
    ' CSH run number, each value in its own column.
    <Fact>
    Public Sub Processing_NorrotorCashPlacementProcessing_BooksAnNPlacementEachValueInItsColumn()
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|qCPCode|FundCurrency|FXSource", "F1|F1|MYR|1")
        r_Host.Give("fn_GetAExchgRate", "Expr1", "4.7")
        r_Host.Give("sp_GetWeekDays", "BeginDate|NoOfDay|WeekDays", "2024-06-28|0|2024-06-28")
        r_Host.Give("_aaDORDAVIOCycleSdf", "qCycle|BoBizDate|BoLstBizDate|BoLstLstBizDate", "0|2024-06-28|2024-06-27|2024-06-26")
        r_Host.Give("aaDORDAVIORunningNoPrefSdf", "qPrefix|PrefixSep|CurRunNo|RunNoLength|ResetByYear|FinYear|NoOfYear|ResetByMth|FinMth", "CSH|-|7|5|1|2024|2|0|0")
        Dim r_DT As New DataTable("Placement")
        For Each v_sCol In {"Flag", "qCPCode", "qCurrencyCode", "qFundCode", "Remarks", "qMasterID", "Process"}
            r_DT.Columns.Add(v_sCol, GetType(String))
        Next
        For Each v_sCol In {"InterestRate", "MaturityPrinciple", "UnitFaceValue", "MaturityProfit"}
            r_DT.Columns.Add(v_sCol, GetType(Double))
        Next
        For Each v_sCol In {"TradeDate", "ValueDate", "MaturityDate"}
            r_DT.Columns.Add(v_sCol, GetType(Date))
        Next
        r_DT.Columns.Add("Tenor", GetType(Integer))
        r_DT.Columns.Add("Select", GetType(Boolean))
        r_DT.Rows.Add("N", "CPX", "USD", "F1", "R1", "N/A", "", 3.25, 504000, 500000, 4000, #6/28/2024#, #6/28/2024#, #9/26/2024#, 90, True)
        Dim v_sErr As String = ""
        Dim v_iPlaced, v_iSettled, v_iForeign As Integer
        Dim r_Channel = r_Host.Channel(Of IProcessingService)("ProcessingService")
        ' A security the counterparty's placements don't have yet is created first, with its ID source.
        r_Host.AssertSends(r_Channel, Sub(c) c.NorrotorCashPlacementProcessing(r_DT, Nothing, Nothing, v_sErr, v_iPlaced, v_iSettled, v_iForeign),
            "^INSERT INTO aaDORDAVIOSecuritySdf .* @qStockCode='RPF\*USD\*CPX', .*@IDSource='C01', ")
        r_Host.Give("aaDORDAVIOSecuritySdf", "qStockCode|StockCurrency", "RPF*USD*CPX|USD")
        Assert.Null(r_Host.AssertSends(r_Channel,
            Sub(c) c.NorrotorCashPlacementProcessing(r_DT, Nothing, Nothing, v_sErr, v_iPlaced, v_iSettled, v_iForeign),
            "^INSERT INTO \[FoCshPositionTrn\] .* @qCshTrnID='CSH-2400007', @SettleGroup='', @qStockCode='RPF\*USD\*CPX', @qTrnCode='RP', @qTranMethod=1, @qFundCode='F1', @Rate=3\.25, @MaturityPrinciple=504000, @FaceValue=500000, "))
        Assert.Equal(1, v_iPlaced)
    End Sub

    ' A proposed deal uploaded from the client is inserted with each of its values in its own column.
    <Fact>
    Public Sub RadarCash_UploadProposeTrn_InsertsEachValueInItsColumn()
        Dim r_DT As New DsProCshFo.FoCshProposeTrnDataTable
        Dim r_Row = r_DT.NewRow()
        For Each r_Col As DataColumn In r_DT.Columns
            r_Row(r_Col) = If(r_Col.DataType Is GetType(String), "", If(r_Col.DataType Is GetType(Date), CObj(#6/28/2024#), Convert.ChangeType(0, r_Col.DataType)))
        Next
        r_Row("qCshTrnID") = "CSH-1"
        r_Row("qStockCode") = "RPF*MYR*CP1"
        r_Row("qTrnCode") = "RP"
        r_Row("qFundCode") = "F1"
        r_Row("Rate") = 3.25
        r_Row("KeyInBy") = "tester"
        r_DT.Rows.Add(r_Row)
        Dim v_bDone As Boolean = False
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarCashService)("RadarCashService"), Sub(c) v_bDone = c.UploadProposeTrn(r_DT),
            "^INSERT INTO \[FoCshProposeTrn\] \(\[qCshTrnID\], \[qStockCode\], \[qTrnCode\], \[qFundCode\], \[Rate\], .* @qCshTrnID='CSH-1', @qStockCode='RPF\*MYR\*CP1', @qTrnCode='RP', @qFundCode='F1', @Rate=3\.25, .*@KeyInBy='tester'$"))
        Assert.True(v_bDone)
    End Sub
End Class
