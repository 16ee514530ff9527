' Methods of the partial ClassSODEOD run and guard the start-of-day (SOD) and end-of-day (EOD)
' cycles. They execute the corporate event declarations for a cycle's business date, run the NAV
' and gains roll procedures, and decide whether a cycle may start or end. They also read and reset
' cycle sequence state. That state is the CurSeq and BoBizDate of the cycle's _aaDORDAVIOCycleSdf
' row, together with the "EODFlag" and "EODFlagDC1" settings. User messages number the cycles from
' one: cycle 0 is "Cycle 1" and cycle 1 is "Cycle 2". CheckUnDecEvt and CheckUnUploadEvent report
' failure by throwing rather than by returning False.
Imports RiskkSvc.dsSDFRateRefTableAdapters
Imports RiskkSvc.DsProGenBoTableAdapters
Imports RiskkSvc.DsProGenUpTableAdapters
Imports RiskkSvc.dsClSettingTableAdapters
Imports ValmeLor
Imports referenceDs = RiskkSvc.dsSDFRateRef
Imports prsTableAdap = RiskkSvc.DsProEqtBoTableAdapters
Imports RiskkSvc.dsSDFSODEODTableAdapters
Imports System.Transactions
Imports System.ServiceModel

Namespace RiskkSvc
Partial Public Class ClassSODEOD
    ''' <summary>
    ''' Each declaration row is run through ClassEquity.GetAfterCorpEvtList, and the resulting table
    ''' goes to TransactionService.TransferGridViewTable. Each row is then marked Uploaded "T" in
    ''' memory. The rows are saved in a single Update after the loop, so an exception inside the
    ''' loop leaves the Uploaded flags of every row unsaved, including rows already transferred.
    ''' When no exception occurs the function returns True.
    ''' </summary>
    Public Function ExecuteDecPost(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal o_DT As DsProEqtBo.BoEqtEvtDeclareTrnDataTable = Nothing) As Boolean

        Dim sTempEvtDeclareID As String

        ' Business date of the given cycle at offset 0, used as the ex-date filter.
        Dim dtBizDate As Date = GetBoBizDate(v_iCycle, 0)


        Dim clsProg As New ClassEquity

        Dim adpEvtDeclare As New prsTableAdap.BoEqtEvtDeclareTrnTableAdapter With {.Connection = FendarenCommon.GetConnection}
        Dim DtEvtDeclare As New DsProEqtBo.BoEqtEvtDeclareTrnDataTable

        Dim dtCost As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectMstNProdDetailTableAdapter
        dtCost.Connection = FendarenCommon.GetConnection

        Dim dtCostDet As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable


        Dim adpFunSdf As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        adpFunSdf.Connection = FendarenCommon.GetConnection

        Dim dtFunSdf As New dsSDFTran.aaDORDAVIOFundSdfDataTable

        Dim bLockAffectBegQty As Boolean

        ' A table passed in by the caller is used as-is, without the query. Its rows are still
        ' written back through adpEvtDeclare, so it must be a BoEqtEvtDeclareTrn table that this
        ' adapter can update.
        If o_DT Is Nothing Then
            ' Selects declarations whose ex-date is the cycle's business date, for this cycle,
            ' with Uploaded "F"; Nothing means no single event ID.
            DtEvtDeclare = adpEvtDeclare.GetByExDateNCycleNUploadedNqEvtTrnID(dtBizDate, v_iCycle, "F", Nothing)
        Else
            DtEvtDeclare = o_DT
        End If

        If DtEvtDeclare.Rows.Count > 0 Then
            dtFunSdf = adpFunSdf.GetData
        End If

        For i = 0 To DtEvtDeclare.Rows.Count - 1  'dt



            Dim r As DsProEqtBo.BoEqtEvtDeclareTrnRow = DtEvtDeclare(i)
            sTempEvtDeclareID = r.qEvtDeclareID

            Dim [MyClass] As New ClassEquity


            Dim dt As DataTable
            Dim dtBizDt As Date

            ' Same cycle and offset as dtBizDate above, so every row in the run uses the same
            ' business date.
            dtBizDt = GetBoBizDate(v_iCycle, 0)

            ' Each argument comes from the declaration row except the fixed False and trailing 0,
            ' which are the same for every row.
            dt = [MyClass].GetAfterCorpEvtList(r.qStockCode, r.RightsCode, r.qTrnCode, r.ExecuteDate, r.ExercisePrice, r.Ratio, r.DivRate, r.TEDivRate, r.TaxRate, r.RoundDecPoint, r.RoundOption, r.TBasis, False, r.OthDivFeeRate, r.ReinvestmentPrice, r.MaturityDate, dtBizDt, r.SettleCurr, 0)


            Dim tran As New TransactionService


            ' The rate argument adds the two percentages as fractions: DivRate 5 and TEDivRate 2.5
            ' give 0.05 + 0.025 = 0.075. MaturityDate is passed in two positions. The user name
            ' comes from the WCF security context, so this must run inside a service operation
            ' that has one.
            tran.TransferGridViewTable(dt, r.qTrnCode, r.qStockCode, r.ExecuteDate, r.SettleDate, (r.DivRate / 100 + r.TEDivRate / 100), r.Remarks, ServiceSecurityContext.Current.PrimaryIdentity.Name, dtBizDt, r.RightsCode, r.RightsName, r.RightsDesc, r.ExercisePrice, r.MaturityDate, r.TBasis, r.ReinvestmentPrice, r.MaturityDate, r.SettleCurr, sTempEvtDeclareID, 0, "")

            ' This flag only changes the in-memory row; it reaches the database through the Update
            ' after the loop.
            r.Uploaded = "T"
            r = Nothing
        Next i

        Try
            adpEvtDeclare.Update(DtEvtDeclare)
        Catch ex As Exception
            Throw ex
        End Try

        ' The same message is returned however many rows were executed, including none.
        r_sMesg = "100% Completed - All Corporate Event Declaration Executed"
        Return True

    End Function

    ''' <summary>
    ''' Runs spRollNAV through a table adapter, passing the start date, fund, fund group, company
    ''' and caller identity. Any database error propagates as an exception, so the function only
    ''' ever returns True.
    ''' </summary>
    Public Function RollNav(ByVal v_iCycle As Integer, ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByVal v_iFundGrp As Integer) As Boolean
        RollNav = False

        Dim adpRollNav As New Global.RiskkSvc.DsProGenUpTableAdapters.spRollNAVTableAdapter
        With adpRollNav
            .Connection = FendarenCommon.GetConnection
            ' The timeout is in seconds; 3600 allows the procedure up to one hour.
            .CommandTimeout = 3600
        End With
        adpRollNav.GetData(v_dtStartDate, v_sFundCode, v_iFundGrp, g_CompanyID, FendarenUtility.GetPrimaryIdentity)

        RollNav = True

    End Function

    ''' <summary>
    ''' Runs spRollGains with a one-hour timeout over the date range. The default "%%" fund and
    ''' stock values are passed straight through to the procedure. Errors propagate as exceptions;
    ''' otherwise the result is True.
    ''' </summary>
    Public Function RollGains(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_RtnErr As String, Optional ByVal ov_sFund As String = "%%", Optional ByVal ov_sStock As String = "%%") As Boolean

        Dim adpMainStp As New Global.RiskkSvc.DsProGenUpTableAdapters.spRollGainsTableAdapter
        With adpMainStp
            .Connection = FendarenCommon.GetConnection
            .CommandTimeout = 3600
        End With
        adpMainStp.GetData(v_dtStartDate, v_dtEndDate, ov_sFund, ov_sStock, g_CompanyID)

        RollGains = True
        Exit Function

    End Function
 
    ''' <summary>
    ''' Returns the figure from the manual-journal adapter's GetDistribution query for one fund and
    ''' valuation date.
    ''' </summary>
    Private Function GetDistribution(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As Double

        Dim Distribution As Double

        Dim dtManualJrnl As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        With dtManualJrnl
            .Connection = FendarenCommon.GetConnection
            Distribution = .GetDistribution(v_sFundCode, v_dtValDate)
        End With

        Return Distribution

    End Function

    ''' <summary>
    ''' Fills the NAV, market value, per-class asset values and per-class valuation gains from the
    ''' first row of one procedure. The total cost comes from a second query. Each query falls back
    ''' to zeros independently when it returns no row.
    ''' </summary>
    Private Sub GetNavCostMVFromSP(ByVal v_dtNavDate As Date, ByVal v_sFundCode As String, ByVal v_sFundCurrency As String, ByRef r_dNav As Double, ByRef r_dMVFC As Double, ByRef r_dTotCostFC As Double _
                                 , ByRef r_dEAV As Double, ByRef r_dBAV As Double, ByRef r_dCAV As Double, ByRef r_dDAV As Double _
                                 , ByRef r_dEVG As Double, ByRef r_dBVG As Double, ByRef r_dCVG As Double, ByRef r_dDVG As Double)


        Dim adpNav As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_BoGenerateGAVTableAdapter
        adpNav.Connection = FendarenCommon.GetConnection
        Dim dtNav As New DsProGenUp.sp_BoGenerateGAVDataTable

        ' The same date is passed as both bounds of the range, so only that single day is
        ' generated.
        dtNav = adpNav.GetDataAssetCFItem(v_dtNavDate, v_dtNavDate, 0, v_sFundCode, g_CompanyID, v_sFundCurrency)
        If dtNav.Rows.Count > 0 Then
            ' Only the first row is read; any further rows are ignored.
            r_dNav = dtNav(0).UP_GAV
            r_dMVFC = dtNav(0).TOT_MVFC

            ' Equity and bond values add their local and foreign parts. For example, EQT_MVFC
            ' 1,000 and EQT_ForMVFC 250 give r_dEAV = 1,250. Cash and the DEV class each use one
            ' column.
            r_dEAV = dtNav(0).EQT_MVFC + dtNav(0).EQT_ForMVFC
            r_dBAV = dtNav(0).BND_MVFC + dtNav(0).BND_ForMVFC
            r_dCAV = dtNav(0).CSH_MVFC
            r_dDAV = dtNav(0).DEV_MVFC

            r_dEVG = dtNav(0).EQT_VGains + dtNav(0).EQT_ForVGains
            ' Bond gains also take in LRA_VGains, on top of the local and foreign bond gains.
            r_dBVG = dtNav(0).BND_VGains + dtNav(0).BND_ForVGains + dtNav(0).LRA_VGains
            r_dCVG = dtNav(0).CSH_VGains
            r_dDVG = dtNav(0).DEV_VGains
        Else
            r_dNav = 0
            r_dMVFC = 0
            r_dEAV = 0
            r_dBAV = 0
            r_dCAV = 0
            r_dDAV = 0
            r_dEVG = 0
            r_dBVG = 0
            r_dCVG = 0
            r_dDVG = 0
        End If

        Dim adpMVCost As New Global.RiskkSvc.DsProGenBoTableAdapters.pGetTotFVByFundByDateTableAdapter
        adpMVCost.Connection = FendarenCommon.GetConnection
        Dim dtMVCost As New DsProGenBo.pGetTotFVByFundByDateDataTable
        dtMVCost = adpMVCost.GetData(v_dtNavDate, v_sFundCode, g_CompanyID)
        ' The cost lookup does not depend on the first query; a missing row here zeroes only
        ' r_dTotCostFC.
        If dtMVCost.Rows.Count > 0 Then
            r_dTotCostFC = dtMVCost(0).TotCostFC
        Else
            r_dTotCostFC = 0
        End If


    End Sub
    ''' <summary>
    ''' Returns whether the cycle may proceed: with SOD when v_bEod is False, or with EOD when it is
    ''' True. A refusal sets r_sErrMesg. Two step positions are read first: iSODCycle (the
    ''' "sodChngBizDay" step) and iEODCycle (the "sodUpdSOD" step). The cycle's CurSeq is then
    ''' compared against them. The result also depends on the GLOBAL "EODFlag" and "EODFlagDC1"
    ''' settings.
    ''' </summary>
    Public Function CycleSODCheck(ByVal v_iCycle As Integer, ByVal v_bEod As Boolean, ByRef r_sErrMesg As String) As Boolean
        CycleSODCheck = False


        Dim adpCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
        adpCycleSdf.Connection = FendarenCommon.GetConnection

        Dim dtCycleSdf As New dsClSetting._aaDORDAVIOCycleSdfDataTable
        dtCycleSdf = adpCycleSdf.GetDataByqCycle(v_iCycle)

        Dim iSODCycle As Integer
        Dim iEODCycle As Integer

        Dim dtCurrBizDate As Date
        Dim dtNextBizDate As Date


        Dim SdfSetting As dsClSetting._SettingDataTable
        Dim AdapSetting As New dsClSettingTableAdapters._SettingTableAdapter

        Dim SODChangeBizDay As Boolean = False
        Dim SODSOD As Boolean = False
        Dim bEOD As Boolean = False
        Dim bEODDC1 As Boolean = False


        Try


            AdapSetting.Connection = FendarenCommon.GetConnection
            SdfSetting = AdapSetting.GetDataByType("GLOBAL")


            ' A failed lookup sets "SOD - EOD". The Len check below turns any non-empty r_sErrMesg
            ' at that point into a False result.
            If Not GetSODEODCycle("sodChngBizDay", v_iCycle, iSODCycle, r_sErrMesg) Then
                r_sErrMesg = "SOD - EOD"
            End If

            If Not GetSODEODCycle("sodUpdSOD", v_iCycle, iEODCycle, r_sErrMesg) Then
                r_sErrMesg = "SOD - EOD"
            End If

            If Len(r_sErrMesg) > 0 Then
                CycleSODCheck = False
                Exit Function
            End If

            Dim dtCycleBizDate As Date
            ' For cycle 1, when CurSeq has not passed the business-day-change step, the next
            ' working day after the cycle row's BoBizDate is taken. It is adjusted by CheckEOMDate
            ' and must equal cycle 0's previous business date. This needs a cycle row to exist.
            ' For cycle 1, both branches below assign CycleSODCheck again.
            If v_iCycle = 1 Then
                Dim SODBeforeEOD As Integer = dtCycleSdf(0).CurSeq
                dtCycleBizDate = dtCycleSdf(0).BoBizDate

                Dim dtYesterday As Date = GetBoBizDate(0, -1)

                If SODBeforeEOD <= iSODCycle Then
                    dtNextBizDate = FendarenUtility.WorkDay(dtCycleBizDate, 1, g_CompanyID)

                    dtNextBizDate = CheckEOMDate(dtCycleBizDate, dtNextBizDate, r_sErrMesg)

                    If dtNextBizDate = dtYesterday Then
                        CycleSODCheck = True
                    End If
                Else
                    CycleSODCheck = True
                End If
            Else
                CycleSODCheck = True
            End If

            ' SOD path. The two EOD flags are read from the GLOBAL settings, and S_Value is
            ' converted to Boolean on assignment. A flag whose setting is missing stays False.
            If Not v_bEod Then
                For i As Integer = 0 To SdfSetting.Rows.Count - 1

                    If SdfSetting(i).S_Name = "EODFlag" Then
                        SODSOD = SdfSetting(i).S_Value
                    End If

                    If SdfSetting(i).S_Name = "EODFlagDC1" Then
                        bEODDC1 = SdfSetting(i).S_Value
                    End If
                Next

                ' For cycle 0, the check passes when the EOD flag is set and CurSeq is 99. A
                ' CurSeq from 1 to iEODCycle keeps the earlier True. Anything else refuses: with
                ' iEODCycle 5, CurSeq 3 passes and CurSeq 7 is refused. Cycle values other than 0
                ' and 1 keep the earlier result. Each GetCurSeq call is a separate database read.
                Select Case v_iCycle
                    Case 0
                        If SODSOD And GetCurSeq(v_iCycle) = 99 Then 'expire @ uat - baru clear eod.
                            CycleSODCheck = True
                        ElseIf GetCurSeq(v_iCycle) >= 1 And GetCurSeq(v_iCycle) <= iEODCycle Then 'SOD - EOD
                        Else
                            r_sErrMesg = "Cycle 1 (Local Stock Cycle) End Of Day Not Yet Confirm, Unable To Start Day."
                            CycleSODCheck = False
                        End If
                    Case 1
                        If bEODDC1 And GetCurSeq(v_iCycle) = 99 Then 'expire @ uat - baru clear eod.
                            CycleSODCheck = True
                        ElseIf GetCurSeq(v_iCycle) >= 1 And GetCurSeq(v_iCycle) <= iEODCycle Then 'SOD - EOD
                            CycleSODCheck = True
                        Else
                            r_sErrMesg = "Cycle 2 (Foreign Stock Cycle) End Of Day Not Yet Confirm, Unable To Start Day."
                            CycleSODCheck = False
                        End If
                End Select
            Else 'eod process.
                ' EOD path. A CurSeq at or below the "sodUpdSOD" step means SOD has not finished.
                ' With iEODCycle 5, CurSeq 5 is refused and CurSeq 6 goes on to the flag check.
                If GetCurSeq(v_iCycle) <= iEODCycle Then
                    r_sErrMesg = String.Format("Cycle {0} Start of Day not Complete, Please Continue with Start Of Day.", v_iCycle + 1)
                    CycleSODCheck = False
                    Exit Function
                Else
                    CycleSODCheck = True
                End If

                For i As Integer = 0 To SdfSetting.Rows.Count - 1

                    If SdfSetting(i).S_Name = "EODFlag" Then
                        bEOD = SdfSetting(i).S_Value
                    End If

                    If SdfSetting(i).S_Name = "EODFlagDC1" Then
                        bEODDC1 = SdfSetting(i).S_Value
                    End If
                Next

                ' EOD is refused when the cycle's EOD flag is already set, meaning the day has
                ' already been closed.
                Select Case v_iCycle
                    Case 0
                        If bEOD Then
                            r_sErrMesg = "Cycle 1 (Local Stock Cycle) End Of Day Confirmed, Please Proceed with Start Of Day."
                            CycleSODCheck = False
                        Else
                            CycleSODCheck = True

                        End If
                    Case 1
                        If bEODDC1 Then
                            r_sErrMesg = "Cycle 2 (Foreign Stock Cycle) End Of Day Confirmed, Please Proceed with Start Of Day."
                            CycleSODCheck = False
                        Else
                            CycleSODCheck = True
                            Exit Function
                        End If
                End Select
            End If

          
        Finally
            ' Runs on every exit, including the early Exit Function returns and thrown exceptions.
            If Not AdapSetting Is Nothing Then
                AdapSetting.Dispose()
            End If
        End Try


    End Function

    ''' <summary>
    ''' Resets the cycle's CurSeq from 99 back to 1. Any other value, or a missing cycle row, leaves
    ''' the table untouched.
    ''' </summary>
    Sub UpdateSODSequenceTo1(ByVal v_iCycle As Integer)

        Dim adpCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
        adpCycleSdf.Connection = FendarenCommon.GetConnection

        Dim dtCycleSdf As New dsClSetting._aaDORDAVIOCycleSdfDataTable
        dtCycleSdf = adpCycleSdf.GetDataByqCycle(v_iCycle)

        If dtCycleSdf.Rows.Count > 0 Then
            If dtCycleSdf(0).CurSeq = 99 Then
                dtCycleSdf(0).CurSeq = 1
                adpCycleSdf.Update(dtCycleSdf)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns CurSeq from the first row for the cycle. With no row the function ends without a
    ''' Return, giving the Integer default of 0.
    ''' </summary>
    Function GetCurSeq(ByVal v_iCycle As Integer) As Integer
        Try
            Dim adpCycleSdf As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
            adpCycleSdf.Connection = FendarenCommon.GetConnection

            Dim dtCycleSdf As New dsClSetting._aaDORDAVIOCycleSdfDataTable
            dtCycleSdf = adpCycleSdf.GetDataByqCycle(v_iCycle)

            If dtCycleSdf.Count > 0 Then
                Return dtCycleSdf(0).CurSeq
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Returns False with a message when the cycle's EOD flag is set. Cycle 1 reads "EODFlagDC1";
    ''' every other cycle value reads "EODFlag".
    ''' </summary>
    Public Function ChkEodEnt(ByVal v_iCycle As Integer, ByRef r_sErrMesg As String) As Boolean
        ChkEodEnt = False

        Dim SettingName As String = "EODFlag"
        If v_iCycle = 1 Then SettingName &= "DC1"


        If FendarenUtility.GetSetting(g_CompanyID, SettingName) Then
            ' The + is evaluated before the &, so cycle 1 produces "Cycle 2 has been closed...".
            r_sErrMesg = "Cycle " & v_iCycle + 1 & " has been closed. Please inform Cycle Administrator if you wish to reopen."
            ChkEodEnt = False
        Else
            ChkEodEnt = True
        End If

    End Function


    ''' <summary>
    ''' Counts every row of BoEqtEvtDecTmp, with no cycle or date filter. When rows exist and bSkip
    ''' is False, it sets r_sErrMesg and throws, so the only value returned is True.
    ''' </summary>
    Public Function CheckUnDecEvt(ByRef r_sRtnMesg As String, ByRef r_sErrMesg As String, ByVal bSkip As Boolean) As Boolean

        CheckUnDecEvt = False

        Dim dtGetUnDec As New DsProEqtBo.BoEqtEvtDecTmpDataTable
        Dim adpGetUnDec As New Global.RiskkSvc.DsProEqtBoTableAdapters.BoEqtEvtDecTmpTableAdapter
        adpGetUnDec.Connection = FendarenCommon.GetConnection

        Dim iItem As Integer = 0
        iItem = adpGetUnDec.GetData.Rows.Count

        If iItem > 0 Then
            If bSkip Then
                ' For example, three pending rows give "100% Completed - 3 announcement(s) NOT
                ' Declare. User Choose Skip Declaration".
                r_sRtnMesg = "100% Completed - " & iItem.ToString & " announcement(s) NOT Declare. User Choose Skip Declaration"
                CheckUnDecEvt = True
            Else
                r_sErrMesg = iItem & " of Announcement NOT Declared."
                Throw New Exception(iItem & " of Announcement NOT Declared.")
            End If
        Else
            r_sRtnMesg = "100% Completed - All Announcement Declared"
            CheckUnDecEvt = True
        End If

    End Function


    ''' <summary>
    ''' Checks in a fixed order: first declarations for the cycle's business date still at status
    ''' "F", then pending temporary declarations for that cycle and ex-date. The first non-empty set
    ''' throws with its count, so when both exist only the "not been executed" count is reported.
    ''' </summary>
    Function CheckUnUploadEvent(ByVal v_iCycle As Integer, ByRef r_sMsg As String, ByRef r_sErrMsg As String, Optional ByVal ov_iPgrBarRow As Integer = 0) As Boolean

        Dim adp As New DsProEqtBoTableAdapters.pBoEqtEvtDeclareTrnSelectStatusTableAdapter
        Dim dt1 As New DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable
        Dim adp2 As New prsTableAdap.BoEqtEvtDecTmpTableAdapter
        Dim dt2 As New DsProEqtBo.BoEqtEvtDecTmpDataTable
        Dim dtBizDate As Date = GetBoBizDate(v_iCycle, 0)

        adp.Connection = FendarenCommon.GetConnection
        adp2.Connection = FendarenCommon.GetConnection

        dt1 = adp.GetData(dtBizDate, v_iCycle, "", "F", g_CompanyID)

        ' Nothing as the stock code means the check covers all stocks in the cycle.
        dt2 = adp2.GetByStockCycleNExDateNStockCode(v_iCycle, dtBizDate, Nothing)


        If dt1.Rows.Count <> 0 Then
            r_sErrMsg = dt1.Rows.Count.ToString & " event(s) has not been executed. "
            Throw New Exception(r_sErrMsg)
        End If

        If dt2.Rows.Count <> 0 Then
            r_sErrMsg = dt2.Rows.Count.ToString & " event(s) has not been declared. "
            Throw New Exception(r_sErrMsg)
        End If

        r_sMsg = "100% Completed - All Corporate Announcement Executed"
        CheckUnUploadEvent = True


    End Function

    ''' <summary>
    ''' Only acts when the "UpdateFinYrByBizDate" setting is on and cycle 0's current and previous
    ''' business dates fall in different calendar years. In that case it recomputes FinanceYrEnd for
    ''' every fund returned for UT flag 1 and saves them in one Update. The result is always True.
    ''' </summary>
    Function UpdateFinYr(ByRef r_sMsg As String, ByRef r_sErrMsg As String) As Boolean
        Dim adpFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        Dim dtFund As New dsSDFTran.aaDORDAVIOFundSdfDataTable

        Dim dtCurBizDate As Date = FendarenUtility.GetBoBizDate(0, 0)
        Dim dtPrevBizDate As Date = FendarenUtility.GetBoBizDate(0, -1)

        Dim IsFundM As Boolean = FendarenUtility.GetSetting(g_CompanyID, "UpdateFinYrByBizDate")

        If IsFundM = True And Year(dtCurBizDate) <> Year(dtPrevBizDate) Then
            adpFund.Connection = FendarenCommon.GetConnection

            dtFund = adpFund.GetDataByUTFlag(1)

            For v_NoOfFund As Integer = 0 To dtFund.Rows.Count - 1
                Dim FundRow As dsSDFTran.aaDORDAVIOFundSdfRow = dtFund(v_NoOfFund)
                FundRow.FinanceYrEnd = FendarenUtility.GetFinYearEnd(FundRow.qFundCode, dtCurBizDate)
                Dim v_iPercentageOfCompletion As Integer = (v_NoOfFund + 1) / dtFund.Rows.Count * 100
            Next
            adpFund.Update(dtFund)

        End If

        UpdateFinYr = True
    End Function

    ''' <summary>
    ''' A v_iType of 2 treats v_sCode as a fund code; any other value treats it as a stock code.
    ''' History rows (date Nothing) and current rows (g_dtDefaultDate) are loaded for that code.
    ''' Each current row gets a CloseCycle, which is then copied to matching history rows dated on
    ''' or after the code's business date.
    ''' </summary>
    Function UpdateCloseCycle(ByVal v_iCycle As Integer, ByVal v_sCode As String, ByVal v_iType As Integer, ByRef r_sErrMesg As String) As Boolean

        Dim dtBizDate As Date
        Dim iHoldCycle As Integer = 0
        Dim iCloseCycle As Integer = 0

        Dim FendarenMst As New ClassMaster

        Dim adpMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dtMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim dtHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        adpMst.Connection = FendarenCommon.GetConnection
        If v_iType = 2 Then
            ' The business date comes from the code's own cycle, not from v_iCycle.
            dtBizDate = GetBoBizDate(GetFundCycle(v_sCode), 0)
            dtHst = adpMst.GetDataByDateFundStock(Nothing, v_sCode, Nothing)
            dtMst = adpMst.GetDataByDateFundStock(g_dtDefaultDate, v_sCode, Nothing)
        Else
            dtBizDate = GetBoBizDate(GetStockCycle(v_sCode), 0)
            dtHst = adpMst.GetDataByDateFundStock(Nothing, Nothing, v_sCode)
            dtMst = adpMst.GetDataByDateFundStock(g_dtDefaultDate, Nothing, v_sCode)
        End If

        For i As Integer = 0 To dtMst.Rows.Count - 1
            Dim MstRow As DsProGenBo.BoDORDAVIOPositionMstHstRow = dtMst(i)

            ' IIf evaluates both GetFundCycle and GetStockCycle on each pass and keeps only the
            ' chosen result. CloseCycle is the larger of that cycle and v_iCycle: a hold cycle of
            ' 0 with v_iCycle 1 gives 1.
            iHoldCycle = IIf(v_iType = 2, GetFundCycle(MstRow.qFundCode), GetStockCycle(MstRow.qStockCode))
            MstRow.CloseCycle = System.Math.Max(iHoldCycle, v_iCycle)
            iCloseCycle = MstRow.CloseCycle

            Dim rHst() As DataRow
            ' A CloseCycle of 1 applies to every history row of the code. Otherwise only history
            ' rows for the same fund-and-stock pair as the current row are updated.
            If iCloseCycle = 1 Then
                If v_iType = 2 Then
                    rHst = dtHst.Select("qFundCode='" & v_sCode & "' ")
                Else
                    rHst = dtHst.Select("qStockCode='" & v_sCode & "' ")
                End If
            ElseIf v_iType = 2 Then
                rHst = dtHst.Select("qFundCode='" & v_sCode & "' And qStockCode='" & MstRow.qStockCode & "' ")
            Else
                rHst = dtHst.Select("qStockCode='" & v_sCode & "' And qFundCode='" & MstRow.qFundCode & "' ")
            End If
            For i2 As Integer = 0 To rHst.Length - 1
                Dim row As DsProGenBo.BoDORDAVIOPositionMstHstRow = rHst(i2)
                If row.HistoryDate >= dtBizDate Then
                    row.CloseCycle = iCloseCycle
                End If
            Next
            MstRow = Nothing
        Next

        ' History is saved before current rows, and each whole table is passed, including rows
        ' left unchanged. The result is always True.
        FendarenMst.UpdateCurrentMaster(dtHst)     'MASTER
        FendarenMst.UpdateCurrentMaster(dtMst)     'CURRENT
        Return True

    End Function

    ''' <summary>
    ''' Calls SettingService.UpdateSODEOD, then notifies the "SODEOD" group for "SOD" and "EOD". A
    ''' v_iCycle of 0 is labelled "Cycle 1" and any other value "Cycle 2". Failures are rethrown as
    ''' a plain Exception whose message ends with " - UpdSod".
    ''' </summary>
    Sub UpdSod(ByVal v_sDayFunc As String, ByVal v_iCycle As Integer)
        Dim _basic As New SettingService
        Try
            Dim sMessage As String = ""
            Dim sCycle As String = ""

            If v_iCycle = 0 Then
                sCycle = "Cycle 1"
            Else
                sCycle = "Cycle 2"
            End If

            _basic.UpdateSODEOD(v_sDayFunc, v_iCycle)

            If v_sDayFunc = "SOD" Then
                ' BoBizDate is read after UpdateSODEOD, so the message shows the cycle's business
                ' date as it stands after the update.
                sMessage = "Start Of Day Completed." & vbCrLf & "Business Date: " & CDate(GetDesc("BoBizDate", "_aaDORDAVIOCycleSdf", "qCycle", v_iCycle.ToString, "")).ToShortDateString

                ClassSystem.GenerateNotificationGroupByFunction("SODEOD", sCycle, sMessage)

            ElseIf v_sDayFunc = "EOD" Then
                sMessage = "End Of Day Completed."

                ClassSystem.GenerateNotificationGroupByFunction("SODEOD", sCycle, sMessage)

            ElseIf v_sDayFunc = "ADHOC" Then
                sMessage = "Ad Hoc SOD EOD Completed"
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message & " - UpdSod")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the price rows inside a TransactionScope. Work through the adapter commits only when
    ''' Complete is reached. An exception skips Complete and disposing the scope ends it without
    ''' committing. Every exception is caught and reported as False rather than thrown.
    ''' </summary>
    Function UploadPrice(ByVal v_DT As referenceDs.aaDORDAVIOPriceSdfDataTable) As Boolean

        Dim trScope As New TransactionScope
        Dim oTimeOut As New TimeSpan(0, 0, 50)
        Dim oOptions As New TransactionOptions
        Dim result As Boolean = False

        oOptions.IsolationLevel = Transactions.IsolationLevel.Serializable


        Dim adpPriceSdf As New aaDORDAVIOPriceSdfTableAdapter
        adpPriceSdf.Connection = FendarenCommon.GetConnection
        Try


            Using (trScope)

                adpPriceSdf.Update(v_DT)

                trScope.Complete()
            End Using

            result = True
        Catch tx As Transactions.TransactionAbortedException
            result = False
        Catch ex As Exception
            result = False
        End Try
        Return result

    End Function


    Sub GetDailyCycleInfo(ByRef r_iCycleSeq1 As Integer, ByRef r_sCycleDesc1 As String, ByRef r_bEODFlagCycle1 As Boolean, ByRef r_dtBizDate1 As Date, ByRef r_iMaxCycle1 As Integer, _
                          ByRef r_bCycle2 As Boolean, ByRef r_iCycleSeq2 As Integer, ByRef r_sCycleDesc2 As String, ByRef r_bEODFlagCycle2 As Boolean, ByRef r_dtBizDate2 As Date, ByRef r_iMaxCycle2 As Integer, _
                          ByRef r_iInAppPending As Integer, ByRef r_iOutAppPending As Integer, ByRef r_iOutApp As Integer)

        ' An error ends the filling of outputs and is passed on to the caller; outputs not yet
        ' reached keep the values passed in.
        Try

            ' Both maximum sequences come from the first row of one query.
            GetMaxCycleSeq(r_iMaxCycle1, r_iMaxCycle2)

            ''''' cycle 1 '''''
            r_iCycleSeq1 = GetCurSeq(0)
            r_sCycleDesc1 = GetCycleDesc(0, r_iCycleSeq1)
            r_bEODFlagCycle1 = FendarenUtility.GetSetting(g_CompanyID, "EODFlag")
            r_dtBizDate1 = GetBoBizDate(0, 0)
            '''''''''''''''''''''''


            ''''' cycle 2 '''''
            r_bCycle2 = FendarenUtility.GetSetting(g_CompanyID, "Cycle2nd")
            ' Cycle 2 outputs are filled only when the "Cycle2nd" setting is on; otherwise they
            ' keep the values passed in.
            If r_bCycle2 Then
                r_iCycleSeq2 = GetCurSeq(1)
                r_sCycleDesc2 = GetCycleDesc(1, r_iCycleSeq2)
                r_bEODFlagCycle2 = FendarenUtility.GetSetting(g_CompanyID, "EODFlagDC1")
                r_dtBizDate2 = GetBoBizDate(1, 0)
            End If

            '''''''''''''''''''''

        Catch ex As Exception
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' The query must return at least one row. MaxSeq1 belongs to cycle 0 and MaxSeq2 to cycle 1.
    ''' </summary>
    Sub GetMaxCycleSeq(ByRef r_iCycle1 As Integer, ByRef r_iCycle2 As Integer)
        Dim adp As New dsSDFSODEODTableAdapters.MaxCycleSeqTableAdapter
        Dim dt As New dsSDFSODEOD.MaxCycleSeqDataTable

        adp.Connection = FendarenCommon.GetConnection

        dt = adp.GetMaxCycleSeq

        r_iCycle1 = dt(0).MaxSeq1
        r_iCycle2 = dt(0).MaxSeq2
    End Sub

    ''' <summary>
    ''' A two-step lookup: the cycle's sequence gives a script ID, and the script ID gives the
    ''' description. When the final lookup finds no row, an empty string is returned.
    ''' </summary>
    Function GetCycleDesc(ByVal v_iCycle As Integer, ByVal v_iSeq As Integer) As String
        Dim adp As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter
        Dim dt As New dsSDFSODEOD.BoAAASODEODSdfDataTable
        Dim ScriptID As String = ""
        Dim ScriptDesc As String = ""

        adp.Connection = FendarenCommon.GetConnection

        ' The sequence goes in the first argument for cycle 0 and in the second for cycle 1, with
        ' 0 in the other position.
        If v_iCycle = 0 Then
            dt = adp.GetCycleDescBySeq(v_iSeq, 0)
        ElseIf v_iCycle = 1 Then
            dt = adp.GetCycleDescBySeq(0, v_iSeq)
        End If

        If dt.Rows.Count > 0 Then
            ScriptID = dt(0).qScriptID
        End If

        Dim adp2 As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter
        Dim dt2 As New dsSDFSODEOD.BoAAASODEODSdfDataTable

        adp2.Connection = FendarenCommon.GetConnection
        dt2 = adp2.GetDataByqScriptID(ScriptID)

        If dt2.Rows.Count > 0 Then
            ScriptDesc = dt2(0).ScriptDesc
        End If

        Return ScriptDesc


    End Function

End Class
End Namespace
