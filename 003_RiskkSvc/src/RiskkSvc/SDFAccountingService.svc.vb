' Serves accounting setup data as WCF operations that return typed DataTables from
' dsSDFAccounting, covering the GL chart, map library, payment modes, bank accounts, fee accruals
' and GL asset groupings. Reads run one adapter query and hand the resulting table straight back.
' Table writes take a DataTable the client has already edited, so the row states carried in that
' table decide which inserts, updates and deletes the adapter sends. UpDateGLChart is the only
' write that builds its row on the server, loading by code and then inserting or updating. Default
' bank accounts and payment journals are worked out in ClassSimSettlement and ClassAccounting, not
' here.
Imports System.ServiceModel
Imports RiskkSvc.dsSDFAccounting
Imports RiskkSvc.dsSDFAccountingTableAdapters

Namespace RiskkSvc
''' <summary>
''' Each method creates its own table adapter and points it at FendarenCommon.GetConnection before
''' any query or update, so no adapter or connection is shared between calls. Every write here goes
''' through ClassAudit.AuditLog before the adapter's Update.
''' </summary>
Public Class SDFAccountingService
    Implements ISDFAccountingService

    ''' <summary>
    ''' Returns every GL chart row the adapter's default query yields, with no filter applied.
    ''' </summary>
    Public Function GetGLChart() As dsSDFAccounting.BoAAAGLChartSdfDataTable Implements ISDFAccountingService.GetGLChart
        Dim myTA As New BoAAAGLChartSdfTableAdapter
        Dim myChartDT As New dsSDFAccounting.BoAAAGLChartSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myChartDT = myTA.GetData
        Return myChartDT
    End Function
    ''' <summary>
    ''' Same table shape as GetGLChart, narrowed to rows matching the given GL map code; an
    ''' unmatched code gives an empty table rather than an error.
    ''' </summary>
    Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As dsSDFAccounting.BoAAAGLChartSdfDataTable Implements ISDFAccountingService.GetGLChartByGLMapCode
        Dim myTA As New BoAAAGLChartSdfTableAdapter
        Dim myChartDT As New dsSDFAccounting.BoAAAGLChartSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myChartDT = myTA.GetDataByGLMapCode(v_sGLMapCode)
        Return myChartDT
    End Function
    ''' <summary>
    ''' Upserts one GL chart row keyed by v_sqGLCode and returns True whenever it reaches the end; a
    ''' database or audit failure surfaces as an exception, never as False.
    ''' </summary>
    Public Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String,
                                   ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String,
                                   ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String,
                                   v_CashFlag As Short, v_BlockFlag As Short, v_ExpFlag As Short) As Boolean Implements ISDFAccountingService.UpDateGLChart
        Dim myDT As New dsSDFAccounting.BoAAAGLChartSdfDataTable
        Dim myTA As New BoAAAGLChartSdfTableAdapter
        Dim myRow As BoAAAGLChartSdfRow
        Dim blnNewRecord As Boolean
        blnNewRecord = False
        myTA.Connection = FendarenCommon.GetConnection
        'Get the GLCode dt and check if it is update or insert
        myDT = myTA.GetDataByGLCode(v_sqGLCode)
        ' No row for this code means insert: the fresh row is created from the table so it carries
        ' the right schema. UPRelatedGL, which the caller cannot set, is seeded with "N/A", while
        ' an existing row keeps the UPRelatedGL it already has.
        If myDT.Rows.Count = 0 Then
            myRow = myDT.NewBoAAAGLChartSdfRow
            blnNewRecord = True
            myRow.UPRelatedGL = "N/A"
        Else
            ' If the query returns several rows for the code, only the first is edited.
            myRow = myDT.Item(0)
        End If
        ' Every caller-supplied column is overwritten on both paths, so an update replaces the
        ' stored values wholesale rather than merging them.
        myRow.qGLCode = v_sqGLCode
        myRow.MapGL = v_sMapGL
        myRow.Description = v_sDescription
        myRow.ValuationGL = v_sValGL
        myRow.TBType = v_sTBType
        myRow.qRptGrpID = v_sqRptGrpID
        myRow.qRptGrp1ID = v_sqRptGrp1ID
        myRow.qRptGrp2ID = v_sqRptGrp2ID
        myRow.CashFlag = v_CashFlag
        myRow.BlockFlag = v_BlockFlag
        myRow.ExpFlag = v_ExpFlag
        ' Audit stamp: the date comes from FendarenUtility.G_dtSysNow and the user from the WCF
        ' caller's primary identity, so a client supplies neither.
        myRow.KeyInDate = FendarenUtility.G_dtSysNow
        myRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
        ' The new row must join the table before auditing and Update, because a detached row is
        ' invisible to both and no insert would be sent. An existing row is already marked
        ' Modified by the edits above.
        If blnNewRecord = True Then myDT.Rows.Add(myRow)
        ' Audit runs before Update so it still sees the pending row state, Added or Modified; once
        ' Update succeeds the adapter accepts the changes and that state is cleared.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", myDT)
        myTA.Update(myDT)

        Return True
    End Function
    ''' <summary>
    ''' Returns the ForMJ selection of GL chart rows for one fund and currency, both passed straight
    ''' to the query.
    ''' </summary>
    Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As dsSDFAccounting.pBoAAAGLChartSdfSelectForMJDataTable Implements ISDFAccountingService.GetGLChartForMJ
        Dim ta As New pBoAAAGLChartSdfSelectForMJTableAdapter
        Dim dt As pBoAAAGLChartSdfSelectForMJDataTable
        ta.Connection = FendarenCommon.GetConnection
        dt = ta.GetDataForMJ(v_strFundCode, v_strCurrency)
        Return dt
    End Function
    ''' <summary>
    ''' Same selection as GetGLChartForMJ with an extra search key; how that key is matched is
    ''' decided by the query, not here.
    ''' </summary>
    Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String, ByVal v_strCurrency As String, ByVal v_strKey As String) As dsSDFAccounting.pBoAAAGLChartSdfSelectForMJDataTable Implements ISDFAccountingService.GetGLChartForMJ_Search
        Dim ta As New pBoAAAGLChartSdfSelectForMJTableAdapter
        Dim dt As pBoAAAGLChartSdfSelectForMJDataTable
        ta.Connection = FendarenCommon.GetConnection
        dt = ta.GetDataByForMJ_Search(v_strFundCode, v_strCurrency, v_strKey)
        Return dt
    End Function
    ''' <summary>
    ''' Looks up map library rows for a single GL map code.
    ''' </summary>
    Public Function GetGLMapLibCode(ByVal GLMapCode As String) As dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable Implements ISDFAccountingService.GetGLMapLibCode
        Dim myTA As New BoAAAGLMapLibrarySdfTableAdapter
        Dim myMapLibCodeDT As New dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myMapLibCodeDT = myTA.GetDataByGLMapLib(GLMapCode)
        Return myMapLibCodeDT
    End Function
    ''' <summary>
    ''' The prefix is passed through unchanged, so any wildcard or partial matching lives in the
    ''' GetDataByPrefix query.
    ''' </summary>
    Public Function GetDataByPrefix(ByVal v_sPrefix As String) As dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable Implements ISDFAccountingService.GetDataByPrefix
        Dim myTA As New BoAAAGLMapLibrarySdfTableAdapter
        Dim myMapLibCodeDT As New dsSDFAccounting.BoAAAGLMapLibrarySdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myMapLibCodeDT = myTA.GetDataByPrefix(v_sPrefix)
        Return myMapLibCodeDT
    End Function
    ''' <summary>
    ''' Returns the full payment mode list with no filter.
    ''' </summary>
    Public Function GetPaymentMode() As dsSDFAccounting.aaDORDAVIOPaymentModeSdfDataTable Implements ISDFAccountingService.GetPaymentMode
        Dim myTA As New aaDORDAVIOPaymentModeSdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection
        Dim dtPayMode As New dsSDFAccounting.aaDORDAVIOPaymentModeSdfDataTable
        dtPayMode = myTA.GetData
        Return dtPayMode
    End Function
    Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As dsSDFAccounting.paaDORDAVIOPaymentModeSdfLookUpDataTable Implements ISDFAccountingService.GetPaymentModeLookUp
        Dim myTA As New paaDORDAVIOPaymentModeSdfLookUpTableAdapter
        Dim myDT As dsSDFAccounting.paaDORDAVIOPaymentModeSdfLookUpDataTable
        myTA.Connection = FendarenCommon.GetConnection
        ' A non-empty v_sTop is extended with the LookUpCount setting for the current company:
        ' with v_sTop "TOP" and a setting of "20", the query receives "TOP 20". An empty v_sTop
        ' goes to the query as is. CInt throws if the setting is not numeric and rounds a
        ' fractional one.
        If v_sTop <> "" Then v_sTop = v_sTop & " " & CStr(CInt(FendarenUtility.GetSetting(g_CompanyID, "LookUpCount")))
        myDT = myTA.GetPaymentModeLookUpData(v_sPayMode, v_sTop)
        Return myDT
    End Function
    ''' <summary>
    ''' Fills a new table through Fill instead of taking one from GetData; the result is the full
    ''' financial institution list.
    ''' </summary>
    Public Function GetFinancialInstitution() As dsSDFAccounting.aaDORDAVIOFinancialInstSdfDataTable Implements ISDFAccountingService.GetFinancialInstitution
        Dim MyTA As New aaDORDAVIOFinancialInstSdfTableAdapter
        MyTA.Connection = FendarenCommon.GetConnection
        Dim dt As New aaDORDAVIOFinancialInstSdfDataTable
        MyTA.Fill(dt)
        Return dt
    End Function
    ''' <summary>
    ''' Returns every settlement code row from the adapter's default query.
    ''' </summary>
    Public Function GetSettlementCode() As dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable Implements ISDFAccountingService.GetSettlementCode
        Dim myTA As New aaDORDAVIOSettlementCodeSdfTableAdapter
        Dim mySettlementDT As dsSDFAccounting.aaDORDAVIOSettlementCodeSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        mySettlementDT = myTA.GetData
        Return mySettlementDT
    End Function
    ''' <summary>
    ''' Returns every asset class row from the adapter's default query.
    ''' </summary>
    Public Function GetAssetClass() As dsSDFAccounting.aaDORDAVIOAssetClassSdfDataTable Implements ISDFAccountingService.GetAssetClass
        Dim myTA As New aaDORDAVIOAssetClassSdfTableAdapter
        Dim myDT As New dsSDFAccounting.aaDORDAVIOAssetClassSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetData
        Return myDT
    End Function
    Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As dsSDFAccounting.paaDORDAVIOBankAccountSdfSelectByPaymentEntityDataTable Implements ISDFAccountingService.GetBankAccByPaymentEntity
        Dim myTA As New paaDORDAVIOBankAccountSdfSelectByPaymentEntityTableAdapter
        Dim myDT As New dsSDFAccounting.paaDORDAVIOBankAccountSdfSelectByPaymentEntityDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetBankAccByPaymentEntity(v_sPaymentEntityLoc, v_sPaymentEntityFor)
        Return myDT
    End Function
    ''' <summary>
    ''' All four arguments go straight to the lookup query. Unlike GetPaymentModeLookUp,
    ''' v_sSelectTop is not extended with the LookUpCount setting here.
    ''' </summary>
    Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String,
                                                     ByVal v_sPaymentEntity As String,
                                                     ByVal v_sPaymentEntityFor As String,
                                                     ByVal v_sSelectTop As String) As dsSDFAccounting.paaDORDAVIOBankAccSdfLookupByPaymentEntityDataTable Implements ISDFAccountingService.GetBankAccLookupByPaymentEntity
        Dim myTA As New paaDORDAVIOBankAccSdfLookupByPaymentEntityTableAdapter
        Dim myDT As New dsSDFAccounting.paaDORDAVIOBankAccSdfLookupByPaymentEntityDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetBankAccLookupByPaymentEntity(v_sBankAccCode, v_sPaymentEntity, v_sPaymentEntityFor, v_sSelectTop)
        Return myDT
    End Function
    ''' <summary>
    ''' Needs no adapter of its own: ClassSimSettlement.GetDefaultedBankAccount picks the bank
    ''' account for the payment entity and settlement currency and returns it as this table.
    ''' </summary>
    Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As dsSDFAccounting.aaDORDAVIOBankAccountSdfDataTable Implements ISDFAccountingService.GetBankAccountDetails
        Dim objSimSettlement As New ClassSimSettlement
        Dim dt As aaDORDAVIOBankAccountSdfDataTable = objSimSettlement.GetDefaultedBankAccount(v_sPaymentEntity, v_sSettCurr)
        Return dt
    End Function
    Public Function GetDataByBankAcc(ByVal BankAcc As String) As dsSDFAccounting.aaDORDAVIOBankAccountSdfSqlDataTable Implements ISDFAccountingService.GetDataByBankAcc
        Dim myTA As New aaDORDAVIOBankAccountSdfSqlTableAdapter
        Dim myDT As New dsSDFAccounting.aaDORDAVIOBankAccountSdfSqlDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByBankAcc(BankAcc)
        Return myDT
    End Function
    ''' <summary>
    ''' Saves the changes the client made to the bank account table. The adapter sends an insert,
    ''' update or delete for each row according to its RowState and skips unchanged rows.
    ''' </summary>
    Public Sub UpdateBankAcc(ByVal v_DT As dsSDFAccounting.aaDORDAVIOBankAccountSdfSqlDataTable) Implements ISDFAccountingService.UpdateBankAcc
        Dim myTA As New aaDORDAVIOBankAccountSdfSqlTableAdapter
        myTA.Connection = FendarenCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)
        myTA.Update(v_DT)
    End Sub
    Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable Implements ISDFAccountingService.GetFeeAccrualListByFund
        Dim myTA As New BoDORDAVIOFeeAccrualSdfTableAdapter
        Dim myDT As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByFundCode(v_sFundCode)
        Return myDT
    End Function
    ''' <summary>
    ''' Writes back a fee accrual table edited by the client; after the audit entry, the adapter
    ''' applies each row by its RowState.
    ''' </summary>
    Public Sub UpdateFeeAccrualList(ByVal v_DT As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable) Implements ISDFAccountingService.UpdateFeeAccrualList
        Dim myTA As New BoDORDAVIOFeeAccrualSdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)
        myTA.Update(v_DT)

    End Sub
    Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable Implements ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
        Dim myTA As New BoDORDAVIOFeeAccrualSdfTableAdapter
        Dim myDT As dsSDFAccounting.BoDORDAVIOFeeAccrualSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByFundCodeNFeeType(v_sFundCode, v_sFeeType)
        Return myDT
    End Function
    ''' <summary>
    ''' Company scope comes from the global g_CompanyID, not from the caller, so a client reads only
    ''' the current company's accrual history for the fund group, fee type and date range.
    ''' </summary>
    Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFAccounting.BoDORDAVIOFeeAccrualTrnHstDataTable Implements ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
        Dim myTA As New BoDORDAVIOFeeAccrualTrnHstTableAdapter
        Dim myDT As dsSDFAccounting.BoDORDAVIOFeeAccrualTrnHstDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByFundGrpFeeTypeNDate(g_CompanyID, v_sFundGrpCode, v_sFeeType, v_dtStartDate, v_dtEndDate)
        Return myDT
    End Function
    ''' <summary>
    ''' Works like GetAccrualDateByFundGrpFeeNDate but reads the temporary accrual table, with the
    ''' same company scoping and argument order.
    ''' </summary>
    Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFAccounting.BoDORDAVIOFeeAccrualTempTrnDataTable Implements ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
        Dim myTA As New BoDORDAVIOFeeAccrualTempTrnTableAdapter
        Dim myDT As dsSDFAccounting.BoDORDAVIOFeeAccrualTempTrnDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByFundGrpFeeTypeNDate(g_CompanyID, v_sFundGrpCode, v_sFeeType, v_dtStartDate, v_dtEndDate)
        Return myDT
    End Function
    ''' <summary>
    ''' Filters GL asset grouping rows by GL code, asset account type and report group 3;
    ''' GetGLAssetFinGrpByGLNRptGrp below drops the asset type filter.
    ''' </summary>
    Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable Implements ISDFAccountingService.GetGLAssetFinGrpData
        Dim myTA As New BoAAAGLAssetFinGrpSdfTableAdapter
        Dim myDT As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByGLAssetRptGrp3(v_sGLCode, v_sAssetAccType, v_sRptGrp3ID)
        Return myDT
    End Function
    Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable Implements ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
        Dim myTA As New BoAAAGLAssetFinGrpSdfTableAdapter
        Dim myDT As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByGLNRptGrp3(v_sGLCode, v_sRptGrp3ID)
        Return myDT
    End Function
    ''' <summary>
    ''' Saves client edits to the GL asset grouping table by row state, after the audit entry.
    ''' </summary>
    Public Sub UpdateGLAssetFinGrpSdf(ByVal v_DT As dsSDFAccounting.BoAAAGLAssetFinGrpSdfDataTable) Implements ISDFAccountingService.UpdateGLAssetFinGrpSdf
        Dim myTA As New BoAAAGLAssetFinGrpSdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)
        myTA.Update(v_DT)

    End Sub
    ''' <summary>
    ''' Company-scoped through g_CompanyID like the accrual history reads; returns the EOM fee
    ''' accrual view for a fund group between the two dates.
    ''' </summary>
    Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsSDFAccounting.pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable Implements ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
        Dim myTa As New pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateTableAdapter
        Dim myDt As dsSDFAccounting.pvBoDORDAVIOFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        myTa.Connection = FendarenCommon.GetConnection
        myDt = myTa.GetData(g_CompanyID, v_sFundGrp, v_dtStartDate, v_dtEndDate)
        Return myDt
    End Function
    ''' <summary>
    ''' A fresh ClassAccounting instance creates the journal from the table, and its Boolean result
    ''' is returned unchanged.
    ''' </summary>
    Public Function CreatePMPmtJournal(ByVal v_DT As BoDORDAVIOFeeAccrualEOMTmpPmtDataTable) As Boolean Implements ISDFAccountingService.CreatePMPmtJournal
        Return New ClassAccounting().CreatePMPmtJournal(v_DT)
    End Function

End Class
End Namespace
