''' <summary>
''' Saves through the TableAdapters that had no insert, update or delete: each typed table now has the
''' columns its queries and the code name, and its adapter writes a new row with them and a changed or
''' removed one keyed on the columns its own queries pick one row by. Each checks the statement the SQL
''' Server stand-in received.
''' </summary>
<Collection("Service")>
Public Class TableAdapterSaveTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SDFGeneral_UpdateFoDORDAVIOQuotationTrn_InsertsTheNewQuotationWithItsFiveColumns()
        Dim r_DT As New dsSDFGeneral.FoDORDAVIOQuotationTrnDataTable
        r_DT.Rows.Add("Q1", "STK1", "EQ", "CP1", #6/28/2024#)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFGeneralService)("SDFGeneralService"), Sub(c) c.UpdateFoDORDAVIOQuotationTrn(r_DT),
            "^INSERT INTO \[FoDORDAVIOQuotationTrn\] \(\[qQuotationID\], \[qStockCode\], \[qProductType\], \[qCPCode\], \[TradeDate\]\) VALUES \(@qQuotationID, @qStockCode, @qProductType, @qCPCode, @TradeDate\) @qQuotationID='Q1', @qStockCode='STK1', @qProductType='EQ', @qCPCode='CP1', @TradeDate='2024-06-28 00:00:00'$"))
    End Sub

    <Fact>
    Public Sub Setting_Update_User_RolePermission_UpdatesTheChangedPermissionKeyedOnRoleAndItem()
        Dim r_DT As New dsClSecurity._User_RolePermissionDataTable
        r_DT.Rows.Add("R1", "frmFund")
        r_DT.Rows.Add("R1", "frmStock")
        r_DT.AcceptChanges()
        r_DT.Rows(1)("ItemID") = "frmBond"
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISettingService)("SettingService"), Sub(c) c.Update_User_RolePermission(r_DT),
            "^UPDATE \[_User_RolePermission\] SET \[RoleID\] = @RoleID, \[ItemID\] = @ItemID WHERE \(\[RoleID\] = @Original_RoleID\) AND \(\[ItemID\] = @Original_ItemID\) @RoleID='R1', @ItemID='frmBond', @Original_RoleID='R1', @Original_ItemID='frmStock'$"))
    End Sub

    <Fact>
    Public Sub RadarLoan_UpdateBorrowerCode_DeletesOnlyTheRemovedBorrowerByItsCode()
        Dim r_DT As New DSProLonBo.BoLonBorrowerSdfDataTable
        r_DT.Rows.Add("BRW001")
        r_DT.Rows.Add("BRW002")
        r_DT.AcceptChanges()
        r_DT.Rows(0).Delete()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarLoanService)("RadarLoanService"), Sub(c) c.UpdateBorrowerCode(r_DT),
            "^DELETE FROM \[BoLonBorrowerSdf\] WHERE \(\[qBorrowerCode\] = @Original_qBorrowerCode\) @Original_qBorrowerCode='BRW001'$"))
    End Sub

    ' Saving a loan's collateral replaces all of it by the rows given, those read before and kept as
    ' they were as well as the new one.
    <Fact>
    Public Sub RadarLoan_UpdateLonApp_ReplacesTheLoansCollateralByEveryRowGiven()
        Dim r_DT As New DSProLonBo.BoLonCollateralMstDataTable
        r_DT.Rows.Add("L1", "EQT", 1000, 0.5, #2024-03-01#, "")
        r_DT.AcceptChanges()
        r_DT.Rows.Add("L1", "BND", 2000, 0.8, #2024-03-01#, "")
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IRadarLoanService)("RadarLoanService"), Sub(c) c.UpdateLonApp(New DSProLonBo.BoLonApplicationSdfDataTable, True, "L1", r_DT),
            "^DELETE FROM BoLonCollateralMst WHERE qLoanAccCode = @qLoanAccCode @qLoanAccCode='L1'$",
            "^INSERT INTO \[BoLonCollateralMst\] .* @qLoanAccCode='L1', @qAssetClass='EQT'",
            "^INSERT INTO \[BoLonCollateralMst\] .* @qLoanAccCode='L1', @qAssetClass='BND'"))
    End Sub
End Class
