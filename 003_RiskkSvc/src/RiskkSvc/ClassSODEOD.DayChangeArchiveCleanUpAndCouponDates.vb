' Runs start-of-day and end-of-day batch steps for a business-date cycle: rolling the business
' date forward, archiving front-office transaction and position data, cleaning up positions,
' generating cash flows, posting month-end journals and setting bond coupon dates. Almost every
' step first looks up the cycle's business date through GetBoBizDate and then calls table adapters
' that share GetConnection. Steps that return a flag set r_sMesg for the caller to show.
' SodChangeBizDay will not run until the cycle's end-of-day flag setting is True, and it clears
' that flag after rolling the date. The batch steps stamp rows with the caller's service identity.
Imports ValmeLor.ClassCommonLib
Imports ValmeLor.ClassQueue
Imports ValmeLor.ClsMember
Imports System
Imports System.ServiceModel
Imports DevExpress
Imports System.Net.Mail

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Copies the price rows dated v_dtLstDate onto v_dtCurDate. Rows already on the target date
    ''' are deleted first, so a rerun replaces the copy instead of adding a second set. Returns True
    ''' when both calls finish; any exception goes back to the caller.
    ''' </summary>
    Private Function DuplicatePrice(ByVal v_dtLstDate As Date, ByVal v_dtCurDate As Date) As Boolean
        Dim taSDFPrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

        Try
            taSDFPrice.Connection = GetConnection()
            ' The delete must come before the copy, or the target date would hold both the old
            ' rows and the new ones.
            taSDFPrice.DeletePriceByPriceDate(v_dtCurDate)
            taSDFPrice.DuplicatePrice(v_dtLstDate, v_dtCurDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Copies exchange rates from v_dtLstDate onto v_dtCurDate the same way DuplicatePrice copies
    ''' prices: it clears the target date first, then copies, so it can be rerun.
    ''' </summary>
    Private Function DuplicateExchangeRate(ByVal v_dtLstDate As Date, ByVal v_dtCurDate As Date) As Boolean
        Dim taSDFExchRate As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyRateSdfTableAdapter

        Try
            taSDFExchRate.Connection = GetConnection()
            taSDFExchRate.DeleteCurrencyRateByDate(v_dtCurDate)
            taSDFExchRate.DuplicateExchangeRate(v_dtLstDate, v_dtCurDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Posts month-end journal pairs from the total settlement rounding adjustment of each row in
    ''' the month. It returns True with "Not end of month" on any other business date. A rerun on
    ''' the same date first deletes the earlier auto-posted journals for that date, so the output is
    ''' rebuilt rather than added to.
    ''' </summary>
    Public Function EodAutoPostDebCr(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtCurDate As Date
        Dim dtEOMDate As Date
        Dim dtBoJournalTmp As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim dt As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter

        Dim dblAMt As Double
        Dim sGL As String
        Dim sCurrencyCode As String
        Dim sGLAccCode As String
        Dim sFundCode As String
        Dim sNewRunNo As String
        Dim sAutoPostDebCrGLCode As String
        sAutoPostDebCrGLCode = GetSetting(g_CompanyID, "AutoPostGLCode")
        Dim objLib As New ClassAccounting

        dtCurDate = GetBoBizDate(v_iCycle, 0)
        dtEOMDate = LastDayOfMonth(dtCurDate)
        ' CheckEOMDate is given the business date and its own month end. The test below passes
        ' only when the business date is the date LastDayOfMonth returns for it.
        dtEOMDate = CheckEOMDate(dtCurDate, dtEOMDate, r_sErrMesg)

        If dtCurDate <> dtEOMDate Then
            r_sMesg = "Not end of month"
            Return True
        End If

        Dim dtFromDate As Date
        Dim dtToDate As Date
        Dim dtJournalDate As Date

        'Delete all auto post debtor and creditor record
        Dim TrnJournalAdapter As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        TrnJournalAdapter.Connection = GetConnection()
        ' Clears journals already auto-posted for this accounting date, so a rerun does not post a
        ' second copy. The 1 matches the AutoPostFlag given to the new rows below.
        TrnJournalAdapter.DeleteManualJournalByCommonCriteria(Nothing, Nothing, dtCurDate, Nothing, Nothing, Nothing, Nothing, 1, g_CompanyID)

        ' Gives the first day of the current month. For 30 Apr, DatePart gives 30, so the date
        ' moves back 29 days to 1 Apr.
        dtFromDate = DateAdd("D", -DatePart("D", dtCurDate) + 1, dtCurDate)
        dtToDate = LastDayOfMonth(dtCurDate)

        Dim dtSettle As New DsProGenBoTableAdapters.pBoDORDAVIOSettlementTrnSelectTotRoundingAdjTableAdapter
        Dim dsSettle As New DsProGenBo.pBoDORDAVIOSettlementTrnSelectTotRoundingAdjDataTable

        dtSettle.Connection = GetConnection()
        dtSettle.Fill(dsSettle, g_CompanyID, dtFromDate, dtToDate, Nothing)
        ' One key-in timestamp is taken before the loop, so every journal line in this run carries
        ' the same KeyInDate.
        dtJournalDate = G_dtSysNow()

        For i As Integer = 0 To dsSettle.Rows.Count - 1
            sGL = dsSettle(i).SettleGL
            ' Takes the third and fourth "-" pieces of the settlement GL as currency and account
            ' code. This matches the four-part layout built for the offset line below.
            sCurrencyCode = GetParam(sGL, "-", 3)
            sGLAccCode = GetParam(sGL, "-", 4)
            sFundCode = dsSettle(i).qFundCode
            dblAMt = dsSettle(i).TotAdjustment
            ' Both lines of the pair share this JournalID. Each line gets its own GLKey from a
            ' separate "MAN" run number.
            sNewRunNo = RiskkRunNo(g_CompanyID, "JV")

            Dim drNewDr As DsProGenBo.BoDORDAVIOManualJournalTrnRow

            drNewDr = dtBoJournalTmp.NewBoDORDAVIOManualJournalTrnRow

            With drNewDr
                .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                .JournalID = sNewRunNo
                .GLCode = sGLAccCode
                .qFundCode = sFundCode
                .qCurrencyCode = sCurrencyCode
                .AccDate = dtCurDate
                .Description = "Month End Auto Post Debtor & Creditor"
                ' The settlement account gets the negated adjustment and the offset line gets the
                ' positive one, so each pair nets to zero. For example, an adjustment of 0.03
                ' posts -0.03 and +0.03.
                .Amount = -1 * dblAMt
                .TrialBalanceRef = ""
                .UnitPricingFlag = CommonFunctionOption.No
                .ApprovalStatus = "P"
                .AppDtTime = "1-Jan-1900"
                .AppOrRejBy = "N/A"
                .KeyInDate = dtJournalDate
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .AutoPostFlag = 1
                .BCC = objLib.MJWeKnowUDont(drNewDr)
            End With

            dtBoJournalTmp.Rows.Add(drNewDr)

            drNewDr = dtBoJournalTmp.NewBoDORDAVIOManualJournalTrnRow
            With drNewDr
                .GLKey = RiskkRunNo(g_CompanyID, "MAN")
                .JournalID = sNewRunNo
                ' The offset account uses the same fund and currency as the settlement line, with
                ' the configured AutoPostGLCode as the account part.
                .GLCode = "0" & "-" & sFundCode & "-" & sCurrencyCode & "-" & sAutoPostDebCrGLCode
                .qFundCode = sFundCode
                .qCurrencyCode = sCurrencyCode
                .AccDate = dtCurDate
                .Description = "Month End Auto Post Debtor & Creditor"
                .Amount = dblAMt
                .TrialBalanceRef = ""
                .UnitPricingFlag = CommonFunctionOption.No
                .ApprovalStatus = "P"
                .AppDtTime = "1-Jan-1900"
                .AppOrRejBy = "N/A"
                .KeyInDate = dtJournalDate
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .AutoPostFlag = 1
                .BCC = objLib.MJWeKnowUDont(drNewDr)
            End With

            dtBoJournalTmp.Rows.Add(drNewDr)

        Next

        ' All pairs are written in one Update after the loop. If no settlement rows are found, no
        ' journals are written, but the message still reports the step.
        dt.Update(dtBoJournalTmp)
        r_sMesg = "EOD Auto Post  Debtor And Creditor."

        Return True

    End Function

    ''' <summary>
    ''' Moves a cycle's business date to the next day. Cycle 0 uses the EODFlag setting and any
    ''' other cycle uses EODFlagDC1, and the step refuses to run until that flag is True. After
    ''' rolling the dates it records the old business date in history and sets the flag back to
    ''' "False", so end of day must run again before the next roll.
    ''' </summary>
    Public Function SodChangeBizDay(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtFirstCycle As DsClSetting._aaDORDAVIOCycleSdfDataTable
        Dim taFirstCycle As dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
        Dim dtBiz As dsSDFSODEODTableAdapters.aaDORDAVIOBizDateHstTableAdapter
        Dim dsBiz As DsSDFSODEOD.aaDORDAVIOBizDateHstDataTable
        Dim dtBizRetrieved As Date

        Dim strEodFlag As String

        If v_iCycle = 0 Then
            strEodFlag = "EODFlag"
        Else
            strEodFlag = "EODFlagDC1"
        End If

        If GetSetting(g_CompanyID, strEodFlag) = False Then
            r_sErrMesg = "Please complete end of day before you continue"
            Return False
        End If

        taFirstCycle = New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
        dtFirstCycle = New DsClSetting._aaDORDAVIOCycleSdfDataTable

        taFirstCycle.Connection = GetConnection()
        dtFirstCycle = taFirstCycle.GetDataByqCycle(v_iCycle)

        If dtFirstCycle.Rows.Count > 0 Then
            Dim drCycle As DsClSetting._aaDORDAVIOCycleSdfRow = dtFirstCycle(0)
            dtBizRetrieved = drCycle.BoBizDate
            ' The three dates shift in this order so each one is read before it is overwritten:
            ' last-last takes last, last takes current, and current becomes the date GetWeekDay
            ' computes from the old business date.
            drCycle.BoLstLstBizDate = drCycle.BoLstBizDate
            drCycle.BoLstBizDate = drCycle.BoBizDate
            drCycle.BoBizDate = GetWeekDay(drCycle.BoLstBizDate, CommonFunctionOption.Yes)
        End If

        taFirstCycle.Update(dtFirstCycle)

        dtBiz = New dsSDFSODEODTableAdapters.aaDORDAVIOBizDateHstTableAdapter
        dsBiz = New DsSDFSODEOD.aaDORDAVIOBizDateHstDataTable

        dtBiz.Connection = GetConnection()
        ' The old business date goes into history only if no row exists for it yet, so rerunning
        ' the roll does not add a duplicate.
        dsBiz = dtBiz.GetBizDateByStartDate(dtBizRetrieved)

        If dsBiz.Rows.Count = 0 Then
            dtBiz.Insert(dtBizRetrieved)
        End If

        Dim taSetting As New dsClSettingTableAdapters._SettingTableAdapter
        Dim dtSetting As New dsClSetting._SettingDataTable
        taSetting.Connection = GetConnection()
        If v_iCycle = 0 Then
            dtSetting = taSetting.GetDataBySettingName("EODFlag")
        Else
            dtSetting = taSetting.GetDataBySettingName("EODFlagDC1")
        End If

        For Each rowSetting As dsClSetting._SettingRow In dtSetting
            rowSetting.S_Value = "False"
        Next

        taSetting.Update(dtSetting)

        ' The message reads the new business date from the first cycle row returned above.
        r_sMesg = "100% Completed - New Business Date : " & dtFirstCycle(0).BoBizDate.Date().ToString
        Return True
    End Function

    ''' <summary>
    ''' Caps a new date at the previous date's month end unless the previous date is itself a month
    ''' end. Here dtLastEOM is what LastDayOfMonth returns for the previous date. For example,
    ''' previous 15 Mar and new 2 Apr returns 31 Mar, and previous 15 Mar and new 20 Mar returns 20
    ''' Mar. When the previous date is 31 Mar, the new date is returned unchanged.
    ''' </summary>
    Public Function CheckEOMDate(ByVal v_dtPrevDate As Date, ByVal v_dtNewDate As Date, ByRef r_sErrMesg As String) As Date
        Dim dtLastEOM As Date

        dtLastEOM = LastDayOfMonth(v_dtPrevDate)
        'Last day of month
        If v_dtPrevDate <> dtLastEOM Then
            If v_dtNewDate > dtLastEOM Then
                Return dtLastEOM
            Else
                Return v_dtNewDate
            End If
        Else
            Return v_dtNewDate
        End If
    End Function

    Public Function SodArchFoDORDAVIOTransactionTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)

        Dim taTran As New DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnHstTableAdapter
        taTran.Connection = GetConnection()

        ' The success message is set before the archive call, so it is already in r_sMesg if that
        ' call throws.
        r_sMesg = "100% Completed"

        taTran.ArchFoDORDAVIOTransactionTrn(dtBizDate)
        Return True
    End Function


    ''' <summary>
    ''' Archives equity and PRILEDOR positions for the cycle's business date. It then sets the
    ''' trigger flag back to False on the first row returned by GetDataByActive_NoTrigger and stamps
    ''' that row with the time and user.
    ''' </summary>
    Public Function SodArchFoEqtPosTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim iRecordProssed As Integer
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)
        Dim taEquity As New DsProEqtFoTableAdapters.FoEqtPositionTrnHstTableAdapter
        Dim taFoPos As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter

        taEquity.Connection = GetConnection()
        taFoPos.Connection = GetConnection()

        iRecordProssed = taEquity.ArchFoEqtPosTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        r_sMesg = "100% Completed - " & iRecordProssed & " Equity Transaction Record Archived "

        ' The PRILEDOR archive count replaces the equity count but is not added to the message, which
        ' reports the equity count only.
        iRecordProssed = taFoPos.ArchFoPRILEDORPosTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        'Trigger the COsdcompliance 
        Dim taCompliance As New dsSDFComplianceTableAdapters.aaDORDAVIOThresholdTierSdfTableAdapter
        Dim dtCompliance As New dsSDFCompliance.aaDORDAVIOThresholdTierSdfDataTable

        taCompliance.Connection = GetConnection()

        dtCompliance = taCompliance.GetDataByActive_NoTrigger()

        ' Only row 0 is updated. When the query returns nothing, no compliance row changes.
        If dtCompliance.Rows.Count > 0 Then
            dtCompliance(0).TriggerFlag = False
            dtCompliance(0).KeyInDate = Date.Now
            dtCompliance(0).KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            taCompliance.Update(dtCompliance)
        End If

        Return True

    End Function

    ''' <summary>
    ''' Archives bond positions for the business date through the adapter's archive call. The
    ''' message reports the record count that call returns.
    ''' </summary>
    Public Function SodArchFoBndPosTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim iRecordProssed As Integer
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)
        Dim taBond As New dsProBndFoTableAdapters.FoBndPositionTrnHstTableAdapter

        taBond.Connection = GetConnection()

        iRecordProssed = taBond.ArchFoBndPosTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        r_sMesg = "100% Completed - " & iRecordProssed & " Bond Transaction Record Archived "

        Return True
    End Function

    ''' <summary>
    ''' Archives cash positions for the cycle's business date. The reported count is the value
    ''' returned by the adapter's archive call.
    ''' </summary>
    Public Function SodArchFoCshPosTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        Dim iRecordProssed As Integer
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)
        Dim taCash As New DsProCshFoTableAdapters.FoCshPositionTrnHstTableAdapter

        taCash.Connection = GetConnection()

        iRecordProssed = taCash.ArchFoCshPosTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        r_sMesg = "100% Completed - " & iRecordProssed & " Cash Transaction Record Archived "

        Return True
    End Function
    ''' <summary>
    ''' Archives UTF positions for the cycle's business date and reports the count returned by the
    ''' archive call.
    ''' </summary>
    Public Function SodArchFoUTFPosTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        Dim iRecordProssed As Integer
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)
        Dim taUTF As New DsProUTFFoTableAdapters.FoUTFPositionTrnHstTableAdapter

        taUTF.Connection = GetConnection()

        iRecordProssed = taUTF.ArchFoUTFPosTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        r_sMesg = "100% Completed - " & iRecordProssed & " UTF Transaction Record Archived "

        Return True
    End Function

    ''' <summary>
    ''' Archives FX order transactions for the cycle's business date. The count shown comes from the
    ''' archive call's return value.
    ''' </summary>
    Public Function SodArchFoCurOrderTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim iRecordProssed As Integer
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)
        Dim taTran As New DsProDevFoTableAdapters.FoCurOrderTrnHstTableAdapter

        taTran.Connection = GetConnection()

        iRecordProssed = taTran.ArchFoCurOrderTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        r_sMesg = "100% Completed - " & iRecordProssed & " FX Transaction Record Archived "

        Return True
    End Function

    ''' <summary>
    ''' Archives LNK positions for the cycle's business date and reports the count the archive call
    ''' returns.
    ''' </summary>
    Public Function SodArchFoLnkPosTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim iRecordProssed As Integer
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)
        Dim taTran As New DsProDevFoTableAdapters.FoLnkPositionTrnHstTableAdapter

        taTran.Connection = GetConnection()

        iRecordProssed = taTran.ArchFoLnkPositionTrn(v_iCycle, dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        r_sMesg = "100% Completed - " & iRecordProssed & " LNK Transaction Record Archived "

        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the instruction history for the business date. History for that date and cycle is
    ''' deleted first, then each current instruction is archived one by one by its qInstructionID.
    ''' </summary>
    Public Function SodArchFoInstructionTrn(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtBizDate As Date
        Dim dtIns As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
        Dim taInsOld As DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        Dim taIns As DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnHstTableAdapter
        Dim dtInsHst As DsProGenFo.FoDORDAVIOInstructionTrnHstDataTable
        taInsOld = New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        Dim drInsOldRow As DsProGenFo.FoDORDAVIOInstructionTrnRow

        dtBizDate = GetBoBizDate(v_iCycle, 0)

        taInsOld.Connection = GetConnection()
        taIns = New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnHstTableAdapter
        taIns.Connection = GetConnection()

        ' Clearing this date's history first lets the step be rerun without archiving the same
        ' instructions twice.
        taIns.DeleteFoInstructionTrnForArch(dtBizDate, v_iCycle)

        dtIns = taInsOld.GetData()
        dtInsHst = New DsProGenFo.FoDORDAVIOInstructionTrnHstDataTable

        For iIns As Integer = 0 To dtIns.Rows.Count - 1
            drInsOldRow = dtIns(iIns)
            taIns.ArchFoDORDAVIOInstructionTrn(dtBizDate, drInsOldRow.qInstructionID)
        Next

        ' The count is the number of instruction rows read, not a count of rows confirmed by the
        ' archive calls.
        r_sMesg = "100% Completed - " & dtIns.Rows.Count & " Instruction Record Archived "

        Return True
    End Function

    ''' <summary>
    ''' Removes the price and issue-size rows stored for the cycle's business date. Both deletes use
    ''' the same date.
    ''' </summary>
    Public Function ClearPriceTbl(ByVal v_iCycle As Integer) As Boolean
        Dim taSDFPrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim ta As New dsSDFCPTableAdapters.aaDORDAVIOIssueSizeSdfTableAdapter
        Dim dtBizDate As Date

        dtBizDate = GetBoBizDate(v_iCycle, 0)

        taSDFPrice.Connection = GetConnection()
        ta.Connection = GetConnection()

        taSDFPrice.DeletePriceByPriceDate(dtBizDate)
        ta.DeleteIssueSizeByHistDate(dtBizDate)
        Return True
    End Function

    ''' <summary>
    ''' Runs the cleanup procedure once for each position type code. The cutoff is the previous
    ''' business date (offset -1), with the time part removed.
    ''' </summary>
    Public Sub SodCleanUpFoPosTrn(ByVal v_iStkCycle As Integer)
        Dim dtCutOff As Date
        Dim taClean As New DsProEqtFoTableAdapters.sp_CleanUpFOPosTrnTableAdapter

        taClean.Connection = GetConnection()

        dtCutOff = GetBoBizDate(v_iStkCycle, -1)

        'Clean up other position table here

        taClean.sp_CleanUpFOPosTrn("EQT", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("PRILEDOR", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("BND", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("CSH", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("LNK", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("FWD", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("FRX", v_iStkCycle, g_CompanyID, dtCutOff.Date)
        taClean.sp_CleanUpFOPosTrn("UTF", v_iStkCycle, g_CompanyID, dtCutOff.Date)
    End Sub

    ''' <summary>
    ''' Generates cash-flow transactions through a stored procedure, using the current and previous
    ''' business dates and work days worked out from the company's country.
    ''' </summary>
    Public Function SodGenTranCsh(ByVal v_iStkCycle As Integer, ByRef r_sMesg As String) As Boolean
        Dim taCsh As New DsProCshBoTableAdapters.sp_GenCshFlowTrn_SQLTableAdapter
        Dim dtBody As Date
        Dim dtLstBody As Date
        Dim dtCurBoWorkDay31 As Date
        Dim dtCurBoWorkDay1 As Date
        Dim dtLstBoWorkDay31 As Date
        Dim sCntCd As String

        ' The company's country ID chooses the calendar that WorkDay uses for the day offsets
        ' below.
        sCntCd = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

        taCsh.Connection = GetConnection()
        ' CommandTimeout is in seconds, so the procedure may run for up to five minutes before the
        ' call fails.
        taCsh.CommandTimeout = 300

        dtBody = GetBoBizDate(v_iStkCycle, 0)
        dtLstBody = GetBoBizDate(v_iStkCycle, -1)

        'LstBoMonthWorkDay
        dtCurBoWorkDay31 = WorkDay(dtBody, 31, sCntCd)
        dtCurBoWorkDay1 = WorkDay(dtBody, 1, sCntCd)
        ' The "last month work day" argument is simply the previous business date, not a WorkDay
        ' result.
        dtLstBoWorkDay31 = dtLstBody

        taCsh.GenCshFlowTrn(v_iStkCycle, dtBody, dtLstBody, dtCurBoWorkDay31, dtCurBoWorkDay1, dtLstBoWorkDay31, g_CompanyID, "%%")

        r_sMesg = "100% Completed"

        Return True

    End Function

    ''' <summary>
    ''' Moves the coupon dates forward for bonds chosen by a window that runs from the previous
    ''' business date to the day after the current one.
    ''' </summary>
    Public Function SodGenLCDNCD(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtLCD As Date
        Dim dtNCD As Date
        Dim dtCurDate As Date
        Dim taSDFBND As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
        Dim dtSDFBND As New DsSDFBond.aaBndSecurityPdfDataTable
        Dim objLib As New ClassValuation

        taSDFBND.Connection = GetConnection()

        dtCurDate = GetBoBizDate(v_iCycle, 0)
        ' The upper bound is the current business date plus one day. For a business date of 10
        ' Jun, the window is from the previous business date to 11 Jun.
        dtSDFBND = taSDFBND.GetDataBy2NCDNStockCycle(GetBoBizDate(v_iCycle, -1), DateAdd(DateInterval.Day, 1, GetBoBizDate(v_iCycle, 0)), v_iCycle)

        'Generate the last coupon and next coupon date
        For i As Integer = 0 To dtSDFBND.Rows.Count - 1
            With dtSDFBND(i)
                objLib.GetLcdNcd(dtCurDate, .MaturityDate4NCD, .Frequency, dtLCD, dtNCD, True, .EffectiveMaturity, .ExcelBasis, .HolBasis, .NCDAdj, 0)
                ' The coupon that was next becomes the last coupon, and the next coupon becomes
                ' the date GetLcdNcd computes from the current business date. The order matters,
                ' because assigning NCD first would lose the old value.
                .LCD = .NCD
                .NCD = dtNCD
                objLib.GetLcdNcd(.NCD, .MaturityDate4NCD, .Frequency, dtLCD, dtNCD, True, .EffectiveMaturity, .ExcelBasis, .HolBasis, .NCDAdj, 0)
            End With
        Next

        taSDFBND.Update(dtSDFBND)
        r_sMesg = "100% Completed - All LCD NCD Generated"
        Return True

    End Function

    ''' <summary>
    ''' Works out the last and next coupon dates from scratch for live bonds selected for the cycle,
    ''' using the business date as the reference. Each bond's LCD and NCD are written back in one
    ''' Update at the end.
    ''' </summary>
    Public Function InitialGenLCDNCD(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim bSuccessGen As Boolean = False
        Dim dtBizDate As Date
        Dim dtLCD As Date
        Dim dtNCD As Date
        Dim i As Integer
        Dim iPercentage As Integer
        Dim dtLstLstCD As Date
        Dim objLib As New ClassValuation

        dtBizDate = GetBoBizDate(v_iCycle, 0)

        Try
            Dim taSDFBND As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
            Dim dtSDFBND As New DsSDFBond.aaBndSecurityPdfDataTable
            taSDFBND.Connection = GetConnection()
            dtSDFBND = taSDFBND.GetDataBy2MaturityDate_StockCycle_CommonCriteria(dtBizDate, g_dtDefaultDate, v_iCycle, Nothing, FendarenRecordStatus.Live, Nothing, Nothing)
            For i = 0 To dtSDFBND.Rows.Count - 1
                With dtSDFBND(i)
                    ' The first call sets LCD and NCD relative to the business date, and the
                    ' results are stored on the row straight away.
                    objLib.GetLcdNcd(dtBizDate, .MaturityDate4NCD, .Frequency, dtLCD, dtNCD, True, .EffectiveMaturity, .ExcelBasis, .HolBasis, .LCDAdj, .NCDAdj)
                    .LCD = dtLCD
                    .NCD = dtNCD
                    'Just in case the lst coupon date affect the calculation due to the holiday 
                    dtLstLstCD = DateAdd(DateInterval.Day, -10, dtLCD)
                    objLib.GetLcdNcd(dtLstLstCD, .MaturityDate4NCD, .Frequency, dtLCD, dtNCD, True, .EffectiveMaturity, .ExcelBasis, .HolBasis, .LCDAdj, .NCDAdj)
                    objLib.GetLcdNcd(.NCD, .MaturityDate4NCD, .Frequency, dtLCD, dtNCD, True, .EffectiveMaturity, .ExcelBasis, .HolBasis, .LCDAdj, .NCDAdj)
                End With
                ' Progress percentage after each row: with four rows, the first row gives 25 and
                ' the last gives 100.
                iPercentage = CInt((i + 1) / dtSDFBND.Rows.Count * 100)

            Next

            ' All bond rows are saved together after the loop, so a failure partway through the
            ' loop saves none of them.
            taSDFBND.Update(dtSDFBND)
            r_sMesg = "LCD NCD Generation Complete"
            bSuccessGen = True
        Catch ex As Exception
            Throw ex

        End Try

        Return bSuccessGen

    End Function

End Class
End Namespace
