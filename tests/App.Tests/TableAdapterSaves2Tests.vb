''' <summary>
''' Saves through the TableAdapters that had no insert, update or delete command: each typed table now
''' has the columns its queries name, and its adapter writes a changed or removed row keyed on the
''' columns that pick that one row. Each checks the statement the SQL Server stand-in received.
''' </summary>
<Collection("Service")>
Public Class TableAdapterSaves2Tests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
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
End Class
