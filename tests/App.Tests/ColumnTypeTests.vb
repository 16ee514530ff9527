''' <summary>
''' The column types of the typed DataSets written for the program: a money, price or rate column
''' carries its fraction from the database to the client.
''' </summary>
<Collection("Service")>
Public Class ColumnTypeTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SDFTran_GetFundByCode_ReadsTheInitialOfferPriceWithItsFraction()
        r_Host.Give("aaDORDAVIOFundSdf", New dsSDFTran.aaDORDAVIOFundSdfDataTable, "qFundCode|FundName|InitOffPrice", "F1|Fund One|0.5")
        Dim r_DT As dsSDFTran.aaDORDAVIOFundSdfDataTable = Nothing
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) r_DT = c.GetFundByCode("F1"),
                                       "FROM aaDORDAVIOFundSdf WHERE \(qFundCode = @FundCode\) @FundCode='F1'$"))
        Assert.Equal(0.5D, r_DT(0).InitOffPrice)
    End Sub
End Class
