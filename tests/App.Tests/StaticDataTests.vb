''' <summary>
''' Static data: funds, securities, bond reference data, counterparties, common
''' reference, chart of accounts, transaction codes, compliance limits and general static data.
''' Each job is reached over the wire up to its database; then what the code decides before it.
''' </summary>
<Collection("Service")>
Public Class StaticDataTests
    Private ReadOnly r_Host As ServiceHostFixture

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this constructor runs before each one and
    ''' clears the rows earlier tests gave the shared fixture, so that each test sees only the rows
    ''' it gives itself.
    ''' </summary>
    Public Sub New(ByVal r_Fixture As ServiceHostFixture)
        r_Host = r_Fixture
        r_Host.Sql.ClearRows()
    End Sub

    <Fact>
    Public Sub SDFTranService_DupFund_CopiesTheSourceFundItsLimitsAndReportAttributes_IntoANewFund()
        ' Only the source fund FUNDA exists. The expected insert below takes FundCurrency MYR from
        ' this row, while the new code, prefix, name and description come from the DupFund
        ' arguments.
        r_Host.Give("aaDORDAVIOFundSdf", "qFundCode|FundPrefix|FundName|FundDesc|FundCurrency", "FUNDA|FA|Fund A|Fund A desc|MYR")
        r_Host.Give("_Limit_FundLimitType", "qFundCode|LimitType|Limit_MAX", "FUNDA|SINGLE|10")
        r_Host.Give("aaDORDAVIORptAttributeSdf", "qRptAttGrp|qFundCode|Attribute|Value", "FUND|FUNDA|Benchmark|KLCI")
        Dim r_Tran = r_Host.Channel(Of ISDFTranService)("SDFTranService")
        Dim v_bDone As Boolean
        ' The expected statements show the order of work: look up FUNDB to prove it is absent,
        ' then insert the fund, its SINGLE limit of 10 and its Benchmark attribute under FUNDB.
        ' KeyInBy is the calling user 'tester', not a value from the source row.
        Assert.Null(r_Host.AssertSends(r_Tran, Sub(c) v_bDone = c.DupFund("FUNDA", "FUNDB", "FB", "Fund B", "Copy of fund A"),
                                       "FROM aaDORDAVIOFundSdf WHERE \(qFundCode = @FundCode\) @FundCode='FUNDB'$",
                                       "^INSERT INTO \[aaDORDAVIOFundSdf\] .* @qFundCode='FUNDB', @FundPrefix='FB', @FundPrefixMap=NULL, @FundName='Fund B', @FundDesc='Copy of fund A', .*@FundCurrency='MYR', .*@KeyInBy='tester'",
                                       "^INSERT INTO \[_Limit_FundLimitType\] .* @qFundCode='FUNDB', @LimitType='SINGLE', @Limit_MAX=10",
                                       "^INSERT INTO \[aaDORDAVIORptAttributeSdf\] .* @qRptAttGrp='FUND', @qStockCode=NULL, @qFundCode='FUNDB', @Attribute='Benchmark', @Value='KLCI'"))
        ' The flag is only known to be set because the call above ran through AssertSends, which
        ' returned Nothing.
        Assert.True(v_bDone)
        ' a target that exists, or a source that does not, copies nothing
        Assert.Contains("Target Fund Code : FUNDA, already exist", r_Host.AssertSends(r_Tran, Sub(c) c.DupFund("FUNDB", "FUNDA", "FA", "Fund A", "")))
        ' FUNDC was never given, so the source check fails. The message is what AssertSends
        ' returns in place of Nothing.
        Assert.Contains("Source Fund FUNDC Not Exist", r_Host.AssertSends(r_Tran, Sub(c) c.DupFund("FUNDC", "FUNDB", "FB", "Fund B", "")))
    End Sub

    <Fact>
    Public Sub SDFTranService_AddGeneralSecurity_AuditsAndSavesTheRowInTheDatabase()
        Dim r_Table As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        ' Every string column becomes "T", which is why the expected insert carries
        ' @qAssetAccType='T' and @qStockCode='T'.
        AddOneRow(r_Table)
        ' The security save is expected to write an audit log row naming the table and the calling
        ' user, besides the security row itself.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFTranService)("SDFTranService"), Sub(c) c.AddGeneralSecurity(r_Table),
                                       "^INSERT INTO \[aaDORDAVIOAuditLog\] .* @StatementQuery='INSERT aaDORDAVIOSecuritySdf', .*@TableName='aaDORDAVIOSecuritySdf', @UserID='tester'",
                                       "^INSERT INTO \[aaDORDAVIOSecuritySdf\] .* @qAssetAccType='T', @qStockCode='T', "))
    End Sub

    <Fact>
    Public Sub SDFBondService_InsertSecurityRating_InsertsTheRatingStampedWithTheCaller()
        ' The last argument is "someone", yet the expected KeyInBy is 'tester': the stamp comes
        ' from the caller's identity, not from that parameter.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFBondService)("SDFBondService"), Sub(c) c.InsertaaBNDSecurityRatingPDF(Today, "BND1", "RAM", 1, "AAA", Now, "someone"),
                                       "^INSERT INTO \[aaBNDSecurityRatingPDF\] .* @qStockCode='BND1', @Agency='RAM', @qRank=1, @Rating='AAA', @KeyInDate='[^']+', @KeyInBy='tester'$"))
    End Sub

    <Fact>
    Public Sub SDFCPService_GetCustodianFee_LooksUpTheExchangeCountryThenTheSellOrBuyFee()
        ' Exchange KLSE maps to country MY. This differs from the SG passed below, so the test can
        ' tell which country the lookup used.
        r_Host.Give("aaDORDAVIOExchangeSdf", "qCountryID|qExchgCode", "MY|KLSE")
        r_Host.Give("aaDORDAVIOCustodianSdf", "qCPCode|qFundCode|qCountryID|TranFee|SellTranFee", "CUST1|FUNDA|MY|0.10|0.15", "CUST1|FUNDA|SG|0.30|0.35")
        Dim r_CP = r_Host.Channel(Of ISDFCPService)("SDFCPService")
        ' Starts at -1 so that the 0.15 asserted later proves the call assigned it.
        Dim v_dFee As Double = -1
        ' With an exchange given, its country MY replaces the SG argument. "SS" then picks the MY
        ' row's SellTranFee, 0.15.
        Assert.Null(r_Host.AssertSends(r_CP, Sub(c) v_dFee = c.GetCustodianFee("FUNDA", "SG", "CUST1", "KLSE", "SS"),
                                       "^SELECT qCountryID FROM aaDORDAVIOExchangeSdf WHERE qExchgCode = @KeyRecord\s+@KeyRecord='KLSE'$",
                                       "FROM aaDORDAVIOCustodianSdf WHERE \(qCPCode = @v_sqCPCode\) AND \(qFundCode = @v_sqFundCode\) AND \(qCountryID = @sqCountryID\) @v_sqCPCode='CUST1', @v_sqFundCode='FUNDA', @sqCountryID='MY'"))
        Assert.Equal(0.15, v_dFee)
        ' With no exchange the SG argument is used, and "BS" picks TranFee, giving 0.30 from the
        ' SG row.
        Assert.Equal(0.3, r_Host.Call(r_CP, Function(c) c.GetCustodianFee("FUNDA", "SG", "CUST1", Nothing, "BS")))
        ' no custodian row for the country: no fee
        Assert.Equal(0.0, r_Host.Call(r_CP, Function(c) c.GetCustodianFee("FUNDA", "US", "CUST1", Nothing, "BS")))
    End Sub

    <Fact>
    Public Sub SDFCommonService_UpdateCompany_AuditsAndSavesTheRowInTheDatabase()
        Dim r_Table As New dsSDFCommon.aaDORDAVIOCompanySdfDataTable
        ' The row is never accepted, so it stays Added and the save is expected to insert it.
        AddOneRow(r_Table)
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFCommonService)("SDFCommonService"), Sub(c) c.UpdateCompany(r_Table),
                                       "^INSERT INTO \[aaDORDAVIOAuditLog\] .* @StatementQuery='INSERT aaDORDAVIOCompanySdf', .*@TableName='aaDORDAVIOCompanySdf', @UserID='tester'",
                                       "^INSERT INTO \[aaDORDAVIOCompanySdf\] .* @qCompanyID='T', @CompanyCode='T', "))
    End Sub

    <Fact>
    Public Sub AccountingService_AddNewGLChart_InsertsTheChartDescribedByItsGLMapping()
        ' GLType carries a trailing space, while the expected TBType is 'PL', so the value is
        ' trimmed on the way.
        r_Host.Give("BoAAAGLMapLibrarySdf", "GLMapLib|GLMapLibDesc|CashFlag|GLType", "601|Dividend income|0|PL ")
        Dim v_bDone As Boolean
        ' The first three digits of 601001 select mapping 601. The description becomes the mapping
        ' text, then ": ", then the third argument, giving 'Dividend income: EQ'.
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of IAccountingService)("AccountingService"), Sub(c) v_bDone = c.AddNewGLChart("601001", True, "EQ"),
                                       "FROM\s+BoAAAGLMapLibrarySdf\s+WHERE\s+\(GLMapLib = @GLMapLib\) @GLMapLib='601'$",
                                       "^INSERT INTO \[BoAAAGLChartSdf\] .*@qGLCode='601001'",
                                       "^INSERT INTO \[BoAAAGLChartSdf\] .*@Description='Dividend income: EQ'",
                                       "^INSERT INTO \[BoAAAGLChartSdf\] .*@TBType='PL'.*@CashFlag=0, @BlockFlag=1, @ExpFlag=0"))
        Assert.True(v_bDone)
    End Sub

    <Fact>
    Public Sub SDFSystemService_AddFundCharge_ChecksForAnExistingChargeThenInsertsItForTheCaller()
        ' FUNDA already has TRU, which the second half of the test relies on. MGT is absent, so
        ' the first call goes on to insert.
        r_Host.Give("BoDORDAVIOChargesChart", "qFundCode|qChargesType", "FUNDA|TRU")
        Dim r_System = r_Host.Channel(Of ISDFSystemService)("SDFSystemService")
        Assert.Null(r_Host.AssertSends(r_System, Sub(c) c.AddFundCharge("FUNDA", "MGT"),
                                       "FROM\s+BoDORDAVIOChargesChart\s+WHERE\s+\(\[qFundCode\] = @FundCode\) AND \(\[qChargesType\] = @ChargeType\) @FundCode='FUNDA', @ChargeType='MGT'$",
                                       "^INSERT INTO \[aaDORDAVIOAuditLog\] .*@ActionType='INSERT', @StatementQuery='INSERT BoDORDAVIOChargesChart', @StatementValues='FUNDA, MGT', @Category='Wizard'",
                                       "^INSERT INTO BoDORDAVIOChargesChart .* @FundCode='FUNDA', @ChargeType='MGT', @KeyInDate='[^']+', @KeyInBy='tester'$"))
        ' the charge the fund has already is not added again
        Dim iFrom As Integer = r_Host.Sql.Statements.Length
        ' The lambda returns Nothing because Call takes a Function and AddFundCharge yields no
        ' value to pass back.
        r_Host.Call(r_System, Function(c) As Object
                                  c.AddFundCharge("FUNDA", "TRU")
                                  Return Nothing
                              End Function)
        ' Only statements sent after iFrom are checked, so the MGT insert from the first call does
        ' not count.
        Assert.DoesNotContain(r_Host.Sql.Statements.Skip(iFrom), Function(s) s.StartsWith("INSERT INTO BoDORDAVIOChargesChart"))
    End Sub

    <Fact>
    Public Sub SDFComplianceService_CheckDealerLimitByUser_NeedsAnActiveLimitOtherThanNAV()
        ' The tester has an active NAV limit and an inactive EQT one, so the result is False. The
        ' dealer's active EQT limit makes it True.
        r_Host.Give("_Limit_TransactionLimitSdf", "UserID|Type|ActiveFlag", "tester|NAV|True", "tester|EQT|False", "dealer|NAV|True", "dealer|EQT|True")
        Dim r_Compliance = r_Host.Channel(Of ISDFComplianceService)("SDFComplianceService")
        ' Starts True so that the False asserted below proves the call set it.
        Dim v_bDealer As Boolean = True
        Assert.Null(r_Host.AssertSends(r_Compliance, Sub(c) v_bDealer = c.CheckDealerLimitByUser(ServiceHostFixture.User),
                                       "FROM\s+_Limit_TransactionLimitSdf\s+WHERE\s+\(UserID = @UserID\) @UserID='tester'$"))
        Assert.False(v_bDealer)
        Assert.True(r_Host.Call(r_Compliance, Function(c) c.CheckDealerLimitByUser("dealer")))
    End Sub

    <Fact>
    Public Sub SDFGeneralService_UpdatePriceChangeLimit_UpdatesTheStoredLimitForTheCaller()
        ' The stored limit is 5. The update below sets 10 and is keyed on the original LimitType
        ' PCT.
        r_Host.Give("aaDORDAVIOPriceChangeLimitSdf", "LimitType|ABFCorpEvent|LimitPercentage", "PCT|BONUS|5")
        Assert.Null(r_Host.AssertSends(r_Host.Channel(Of ISDFGeneralService)("SDFGeneralService"), Sub(c) c.UpdateaaDORDAVIOPriceChangeLimitSdf("PCT", "BONUS", 10),
                                       "FROM\s+aaDORDAVIOPriceChangeLimitSdf\s+WHERE\s+\(\[LimitType\] = @LimitType\) AND \(\[ABFCorpEvent\] = @CorpEvt\) @LimitType='PCT', @CorpEvt='BONUS'$",
                                       "^UPDATE \[aaDORDAVIOPriceChangeLimitSdf\] SET .*@LimitPercentage=10, .*@KeyInBy='tester'.*@Original_LimitType='PCT'"))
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
        ' The new row stays detached until the end, so that each column can be filled before it is
        ' added.
        Dim r_Row As DataRow = r_Table.NewRow()
        For Each r_Column As DataColumn In r_Table.Columns
            ' Auto-increment, read-only and computed columns are skipped and left to the table.
            If r_Column.AutoIncrement OrElse r_Column.ReadOnly OrElse r_Column.Expression <> "" Then Continue For
            Select Case Type.GetTypeCode(r_Column.DataType)
                Case TypeCode.String : r_Row(r_Column) = "T"
                Case TypeCode.DateTime : r_Row(r_Column) = Today
                Case TypeCode.Boolean : r_Row(r_Column) = False
                ' Of the Object-typed columns only Guid and Byte() get a value. Any other stays
                ' DBNull.
                Case TypeCode.Object
                    If r_Column.DataType Is GetType(Guid) Then r_Row(r_Column) = Guid.NewGuid()
                    If r_Column.DataType Is GetType(Byte()) Then r_Row(r_Column) = New Byte() {}
                ' The remaining type codes are the numeric ones here, each set to zero converted
                ' to the column's type.
                Case Else : r_Row(r_Column) = Convert.ChangeType(0, r_Column.DataType)
            End Select
        Next
        ' Adding the row marks it Added, so an adapter given this table inserts it.
        r_Table.Rows.Add(r_Row)
    End Sub
End Class
