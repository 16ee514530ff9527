''' <summary>
''' Saves through the TableAdapters written for the typed DataSets find the one row they change by the columns that
''' pick it (those the adapter's own queries read it by), not by a column many rows share.
''' </summary>
<Collection("Service")>
Public Class RowKeyTests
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
End Class
