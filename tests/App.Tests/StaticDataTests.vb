''' <summary>
''' Static data (jobs B1-B9): funds, securities, bond reference data, counterparties, common
''' reference, chart of accounts, transaction codes, compliance limits and general static data.
''' Each job is reached over the wire up to its database; then what the code decides before it.
''' </summary>
<Collection("Service")>
Public Class StaticDataTests
    Private ReadOnly r_Host As ServiceHostFixture

    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    ' B1
    <Fact>
    Public Sub SDFTranService_DupFund_ChecksTheTargetFundInTheDatabase()
        ' opens a TransactionScope, which stops under Mono (SqlDelegatedTransaction): only the statements sent are checked
        r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) c.DupFund("FUNDA", "FUNDB", "FB", "Fund B", "Copy of fund A"),
                           "FROM aaDORDAVIOFundSdf WHERE \(qFundCode = @FundCode\) @FundCode='FUNDB'$", "FROM aaDORDAVIOFundSdf WHERE \(qFundCode = @FundCode\) @FundCode='FUNDA'$")
    End Sub

    ' B2
    <Fact>
    Public Sub SDFTranService_AddGeneralSecurity_AuditsAndSavesTheRowInTheDatabase()
        Dim r_Table As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        AddOneRow(r_Table)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) c.AddGeneralSecurity(r_Table),
                                       "^INSERT INTO \[aaDORDAVIOAuditLog\] .* @StatementQuery='INSERT aaDORDAVIOSecuritySdf', .*@TableName='aaDORDAVIOSecuritySdf', @UserID='tester'",
                                       "^INSERT INTO \[aaDORDAVIOSecuritySdf\] .* @qAssetAccType='T', @qStockCode='T', "))
    End Sub

    ' B3
    <Fact>
    Public Sub SDFBondService_InsertSecurityRating_InsertsTheRatingStampedWithTheCaller()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFBondService)("SDFBondService"), Sub(c) c.InsertaaBNDSecurityRatingPDF(Today, "BND1", "RAM", 1, "AAA", Now, "someone"),
                                       "^INSERT INTO \[aaBNDSecurityRatingPDF\] .* @qStockCode='BND1', @Agency='RAM', @qRank=1, @Rating='AAA', @KeyInDate='[^']+', @KeyInBy='tester'$"))
    End Sub

    ' B4
    <Fact>
    Public Sub SDFCPService_GetCustodianFee_LooksUpTheExchangeCountryThenTheFee()
        Dim v_dFee As Double = -1
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFCPService)("SDFCPService"), Sub(c) v_dFee = c.GetCustodianFee("FUNDA", "MY", "CUST1", "KLSE", "SS"),
                                       "^SELECT qCountryID FROM aaDORDAVIOExchangeSdf WHERE qExchgCode = @KeyRecord\s+@KeyRecord='KLSE'$",
                                       "FROM aaDORDAVIOCustodianSdf WHERE \(qCPCode = @v_sqCPCode\) AND \(qFundCode = @v_sqFundCode\) AND \(qCountryID = @sqCountryID\) @v_sqCPCode='CUST1', @v_sqFundCode='FUNDA'"))
        ' no custodian row: no fee
        Assert.Equal(0.0, v_dFee)
    End Sub

    ' B5
    <Fact>
    Public Sub SDFCommonService_UpdateCompany_AuditsAndSavesTheRowInTheDatabase()
        Dim r_Table As New dsSDFCommon.aaDORDAVIOCompanySdfDataTable
        AddOneRow(r_Table)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFCommonService)("SDFCommonService"), Sub(c) c.UpdateCompany(r_Table),
                                       "^INSERT INTO \[aaDORDAVIOAuditLog\] .* @StatementQuery='INSERT aaDORDAVIOCompanySdf', .*@TableName='aaDORDAVIOCompanySdf', @UserID='tester'",
                                       "^INSERT INTO \[aaDORDAVIOCompanySdf\] .* @qCompanyID='T', @CompanyCode='T', "))
    End Sub

    ' B6
    <Fact>
    Public Sub AccountingService_AddNewGLChart_ReadsTheGLMappingInTheDatabase()
        ' no mapping row for the code's first three characters: it stops there
        Assert.Contains("There is no row at position 0", r_Host.AssertSends(r_Host.Channel(Of IAccountingService)("AccountingService"), Sub(c) c.AddNewGLChart("601001", True, "EQ"),
                                                                            "FROM\s+BoAAAGLMapLibrarySdf\s+WHERE\s+\(GLMapLib = @GLMapLib\) @GLMapLib='601'$"))
    End Sub

    ' B7
    <Fact>
    Public Sub SDFSystemService_AddFundCharge_ChecksForAnExistingChargeThenInsertsItForTheCaller()
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFSystemService)("SDFSystemService"), Sub(c) c.AddFundCharge("FUNDA", "MGT"),
                                       "FROM\s+BoDORDAVIOChargesChart\s+WHERE\s+\(\[qFundCode\] = @FundCode\) AND \(\[qChargesType\] = @ChargeType\) @FundCode='FUNDA', @ChargeType='MGT'$",
                                       "^INSERT INTO BoDORDAVIOChargesChart .* @FundCode='FUNDA', @ChargeType='MGT', @KeyInDate='[^']+', @KeyInBy='tester'$"))
    End Sub

    ' B8
    <Fact>
    Public Sub SDFComplianceService_CheckDealerLimitByUser_ReadsTheUsersLimitsInTheDatabase()
        Dim v_bDealer As Boolean = True
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFComplianceService)("SDFComplianceService"), Sub(c) v_bDealer = c.CheckDealerLimitByUser(ServiceHostFixture.User),
                                       "FROM\s+_Limit_TransactionLimitSdf\s+WHERE\s+\(UserID = @UserID\) @UserID='tester'$"))
        Assert.False(v_bDealer)
    End Sub

    ' B9
    <Fact>
    Public Sub SDFGeneralService_UpdatePriceChangeLimit_ReadsTheStoredLimitInTheDatabase()
        ' no stored limit to update: it stops there
        Assert.Contains("There is no row at position 0", r_Host.AssertSends(r_Host.Channel(Of ISDFGeneralService)("SDFGeneralService"), Sub(c) c.UpdateaaDORDAVIOPriceChangeLimitSdf("PCT", "BONUS", 10),
                                                                            "FROM\s+aaDORDAVIOPriceChangeLimitSdf\s+WHERE\s+\(\[LimitType\] = @LimitType\) AND \(\[ABFCorpEvent\] = @CorpEvt\) @LimitType='PCT', @CorpEvt='BONUS'$"))
    End Sub

    ''' <summary>
    ''' The bond wizard saves all or nothing in one scope; the effective maturity is pushed into the
    ''' position master only under radio index 1, so with nothing to save and index 0 it reads no bond
    ''' row, touches no database, completes its scope and answers True.
    ''' </summary>
    <Fact>
    Public Sub SDFTranService_AddBndStockSecurityWizard_WithNothingToSaveAndNoMaturityMove_AnswersTrue()
        Assert.True(r_Host.Call(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Function(c) c.AddBndStockSecurityWizard(New dsSDFBond.aaBndSecurityPdfDataTable, New dsSDFTran.aaDORDAVIOSecuritySdfDataTable, New dsSDFBond.aaBNDSecurityRatingPDFDataTable, Today, "BND1", 0)))
    End Sub

    ''' <summary>Adds one row to r_Table, every column given a value of its type.</summary>
    Private Shared Sub AddOneRow(ByVal r_Typed As Object)
        ' Taken as Object: a typed table's base class lives in an assembly this project does not reference.
        Dim r_Table As DataTable = r_Typed
        Dim r_Row As DataRow = r_Table.NewRow()
        For Each r_Column As DataColumn In r_Table.Columns
            If r_Column.AutoIncrement OrElse r_Column.ReadOnly OrElse r_Column.Expression <> "" Then Continue For
            Select Case Type.GetTypeCode(r_Column.DataType)
                Case TypeCode.String : r_Row(r_Column) = "T"
                Case TypeCode.DateTime : r_Row(r_Column) = Today
                Case TypeCode.Boolean : r_Row(r_Column) = False
                Case TypeCode.Object
                    If r_Column.DataType Is GetType(Guid) Then r_Row(r_Column) = Guid.NewGuid()
                    If r_Column.DataType Is GetType(Byte()) Then r_Row(r_Column) = New Byte() {}
                Case Else : r_Row(r_Column) = Convert.ChangeType(0, r_Column.DataType)
            End Select
        Next
        r_Table.Rows.Add(r_Row)
    End Sub
End Class
