''' <summary>
''' Bond front-office upload (IRiskkmanager at SvcBond.svc): the caller's rows of the working table
''' FoBndHoldingWrk, sent as JSON with the number of rows.
''' </summary>
<Collection("Service")>
Public Class BondUploadTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        ' Drops rows given by earlier tests in the shared Service collection.
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub UploadBondFo_ReplacesTheCallersRows_DeleteBondFo_ClearsThem()
        Dim r_Bond = r_Host.Channel(Of IRiskkmanager)("SvcBond")
        ' The count 2 matches the two JSON objects, so the caller's rows are deleted first and
        ' then each object is inserted.
        Assert.Null(r_Host.AssertSends(r_Bond, Sub(c) c.UploadBondFo("[{""qMasterID"":""FUNDA*BND1"",""qFundCode"":""FUNDA"",""Coupon"":0.045},{""qMasterID"":""FUNDA*BND2"",""qFundCode"":""FUNDA"",""Frequency"":1}]", 2),
                                       "^DELETE FROM FoBndHoldingWrk WHERE USERID = @USERID @USERID='tester'$",
                                       "^INSERT INTO \[FoBndHoldingWrk\] .*@qMasterID='FUNDA\*BND1'.*@Coupon=0\.045",
                                       "^INSERT INTO \[FoBndHoldingWrk\] .*@qMasterID='FUNDA\*BND2'"))
        ' Clears only the caller's rows, keyed on tester.
        Assert.Null(r_Host.AssertSends(r_Bond, Sub(c) c.DeleteBondFo(), "^DELETE FROM FoBndHoldingWrk WHERE USERID = @USERID @USERID='tester'$"))
    End Sub

    <Fact>
    Public Sub UploadBondFo_FewerRowsThanItsCount_FaultsBeforeClearingTheUsersRows()
        Dim r_Bond = r_Host.Channel(Of IRiskkmanager)("SvcBond")
        ' Statement count before the call, so the last assert can show nothing was sent.
        Dim iSent As Integer = r_Host.Sql.Statements.Length
        Dim v_sStopped As String = r_Host.AssertSends(r_Bond, Sub(c) c.UploadBondFo("[{""qMasterID"":""FUNDA*BND1"",""qFundCode"":""FUNDA"",""qStockCode"":""BND1""}]", 2))
        ' One object against a count of 2 faults before the delete, leaving the caller's rows in
        ' place.
        Assert.Contains("Bond upload incomplete: 2 rows sent, 1 received.", v_sStopped)
        Assert.Equal(iSent, r_Host.Sql.Statements.Length)
    End Sub
End Class
