''' <summary>
''' The SQL of the TableAdapters written for the typed DataSets, one job for each kind of mend: a query
''' over the table's own columns, parameters in the order the callers pass them, a procedure call with
''' its return-value slot, a lookup that runs its procedure, a delete keyed on the whole row key, and a
''' save that now inserts the added rows. Each checks the statement the SQL Server stand-in received.
''' </summary>
<Collection("Service")>
Public Class DataSetSqlTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SDFRateRef_GetCurrencyRateByDateRange_FiltersTheRateDateAndSourceColumns()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFRateRefService)("SDFRateRefService"), Sub(c) c.GetCurrencyRateByDateRange(#6/28/2024#, #6/27/2024#, 1),
            "FROM\s+aaDORDAVIOCurrencyRateSdf\s+WHERE\s+\(\[CurrencyDate\] >= @LstValDay\) AND \(\[CurrencyDate\] <= @ValDay\) AND \(\[FXSource\] = @Source\) @LstValDay='2024-06-27 00:00:00', @ValDay='2024-06-28 00:00:00', @Source=1$"))
    End Sub

    <Fact>
    Public Sub UnitPricing_GetUnitPricingInputTrnByFundByDate_PassesTheDateAndTheFundEachInItsOwnParameter()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUnitPricingService)("UnitPricingService"), Sub(c) c.GetUnitPricingInputTrnByFundByDate(#6/28/2024#, "FUNDA"),
            "FROM BoAAAUPricingInputTrn WHERE \(\[qFundCode\] = @qFundCode\) AND \(\[qValDate\] = @qValDate\) @qValDate='2024-06-28 00:00:00', @qFundCode='FUNDA'$"))
    End Sub

    <Fact>
    Public Sub Transaction_GetTranByCycleEvtDecID_RunsItsProcedureWithEveryValue()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ITransactionService)("TransactionService"), Sub(c) c.GetTranByCycleEvtDecID("EVD0001", 2),
            "^dbo\.pBoDORDAVIOPositionTrnSelectByCycleEvtDecID @EvtDecID='EVD0001', @CloseCycle=2$"))
    End Sub

    <Fact>
    Public Sub Utility_GetLookUpData_RunsTheGeneralLookUpProcedure()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IUtilityService)("UtilityService"), Sub(c) c.GetLookUpData("qFundCode,FundDesc", "aaDORDAVIOFundSdf", Nothing, "Inactive = 0", Nothing, "qFundCode"),
            "^dbo\.GeneralLookUp @ColumnsList='qFundCode,FundDesc', @TableName='aaDORDAVIOFundSdf', @MaxValue=0, @Key=NULL, @Criteria='Inactive = 0', @OrderBy='qFundCode', @FilterBy=NULL$"))
    End Sub

    <Fact>
    Public Sub Setting_Update_User_UserRole_DeletesOnlyTheRemovedRoleOfTheUser()
        Dim r_DT As New dsClSecurity._User_UserRoleDataTable
        r_DT.Rows.Add("tester", "R1")
        r_DT.Rows.Add("tester", "R2")
        r_DT.AcceptChanges()
        r_DT.Rows(1).Delete()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISettingService)("SettingService"), Sub(c) c.Update_User_UserRole(r_DT),
            "^DELETE FROM \[_User_UserRole\] WHERE \(\[U_ID\] = @Original_U_ID\) AND \(\[qRoleID\] = @Original_qRoleID\) @Original_U_ID='tester', @Original_qRoleID='R2'$"))
    End Sub

    <Fact>
    Public Sub MatchingEngine_UpdatePHMTrn_InsertsTheAddedHolding()
        Dim r_DT As New DsProGenBo.BoAAAPHMTrnDataTable
        r_DT.Rows.Add(#6/28/2024#, "EXT-F1", "EXT-S1", "FUNDA", "STK1", "CP1", 1500.25D)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IMatchingEngineService)("MatchingEngineService"), Sub(c) c.UpdatePHMTrn(r_DT),
            "^INSERT INTO \[BoAAAPHMTrn\] \(\[ValueDate\], \[ExtFundCode\], \[ExtStockCode\], \[qFundCode\], \[qStockCode\], \[qCPCode\], \[ExtUFV\]\) VALUES \(@ValueDate, @ExtFundCode, @ExtStockCode, @qFundCode, @qStockCode, @qCPCode, @ExtUFV\) @ValueDate='2024-06-28 00:00:00', @ExtFundCode='EXT-F1', @ExtStockCode='EXT-S1', @qFundCode='FUNDA', @qStockCode='STK1', @qCPCode='CP1', @ExtUFV=1500\.25$"))
    End Sub
End Class
