' Exposes the start-of-day/end-of-day cycle setup as the ISDFSODEODService implementation: cycle
' scripts, price upload settings, ad hoc script lists, and the reasonableness checks run around a
' cycle. Most methods build a typed table adapter, point it at RiskkCommon.GetConnection(), run
' one query and return the typed DataTable it yields. The rest forward to ClassSODEOD or
' ClassValuation and pass ByRef message and counter arguments through unchanged. The class holds
' no fields, so calls share no state and need no order among them. Writes go through the audit log
' before the adapter's Update. Two plain property classes at the end carry stock price and ISIN
' data.
Imports ValmeLor
Imports RiskkSvc.RiskkUtility
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
Public Class SDFSODEODService
    Implements ISDFSODEODService


#Region "BoAAASODEODSdf"
    ''' <summary>
    ''' Cycle 0 runs the Cycle1 query and cycle 1 runs the Cycle2 query. Any other value runs
    ''' neither, and the function returns Nothing.
    ''' </summary>
    Public Function GetCurrentSeqRootScriptIDByCycle(ByVal v_iCycle As Integer) As String Implements ISDFSODEODService.GetCurrentSeqRootScriptIDByCycle
        Dim _taSdf As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter
        Dim _ChkCount As String

        _taSdf.Connection = RiskkCommon.GetConnection()

        If v_iCycle = 0 Then
            _ChkCount = _taSdf.GetCurrentSeqRootScriptIDCycle1()
        ElseIf v_iCycle = 1 Then
            _ChkCount = _taSdf.GetCurrentSeqRootScriptIDCycle2()
        End If

        Return _ChkCount
    End Function

    ''' <summary>
    ''' Results come back only through the ByRef arguments, all taken from the first row the stored
    ''' procedure returns.
    ''' </summary>
    Public Sub GetCycleInfoByCycleRootScriptID(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String, ByRef r_dtBusinessDate As DateTime, ByRef r_iCurrentSeq As Integer, ByRef r_iCurrentItem As Integer, ByRef r_iTotItem As Integer, ByRef r_sDesc As String, ByRef r_sEODFlag As String) Implements ISDFSODEODService.GetCycleInfoByCycleRootScriptID
        Dim _taSdf As New dsSDFSODEODTableAdapters.sp_GetCycleInfoByCycleRootScriptIDTableAdapter
        Dim _DT As New dsSDFSODEOD.sp_GetCycleInfoByCycleRootScriptIDDataTable

        _taSdf.Connection = RiskkCommon.GetConnection()
        _DT = _taSdf.GetData(v_iCycle, v_sRootScriptID)

        ' When the procedure finds no row, nothing is assigned, so every ByRef argument keeps the
        ' value the caller passed in. Callers should pre-set defaults they can recognise.
        If _DT.Rows.Count > 0 Then
            r_dtBusinessDate = _DT(0).BusinessDate
            r_iCurrentSeq = _DT(0).CurSeq
            r_iCurrentItem = _DT(0).CurItem
            r_iTotItem = _DT(0).TotalItem
            r_sDesc = _DT(0).Description
            r_sEODFlag = _DT(0).EODFlag
        End If
    End Sub

    ''' <summary>
    ''' Returns the stored procedure's typed result as-is. An unmatched cycle or root ID gives an
    ''' empty table, not Nothing.
    ''' </summary>
    Public Function GetCycleScriptListByCycleRootScriptID(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String) As dsSDFSODEOD.sp_GetCycleScriptListByCycleRootScriptIDDataTable Implements ISDFSODEODService.GetCycleScriptListByCycleRootScriptID
        Dim _taSdf As New dsSDFSODEODTableAdapters.sp_GetCycleScriptListByCycleRootScriptIDTableAdapter
        Dim _DT As dsSDFSODEOD.sp_GetCycleScriptListByCycleRootScriptIDDataTable


        _taSdf.Connection = RiskkCommon.GetConnection()
        _DT = _taSdf.GetData(v_iCycle, v_sRootScriptID)
        Return _DT
    End Function

    ''' <summary>
    ''' ClassSODEOD builds the description; this only forwards the cycle and sequence.
    ''' </summary>
    Public Function GetCycleDesc(ByVal v_iCycle As Integer, ByVal v_iSeq As Integer) As String Implements ISDFSODEODService.GetCycleDesc
        Dim k As New ClassSODEOD
        Return k.GetCycleDesc(v_iCycle, v_iSeq)
    End Function

    ''' <summary>
    ''' Both arguments are passed ByRef straight through, so ClassSODEOD's writes to them reach the
    ''' caller.
    ''' </summary>
    Public Sub GetMaxCycleSeq(ByRef r_iCycle1 As Integer, ByRef r_iCycle2 As Integer) Implements ISDFSODEODService.GetMaxCycleSeq
        Dim k As New ClassSODEOD
        k.GetMaxCycleSeq(r_iCycle1, r_iCycle2)
    End Sub

    Public Function GetScriptByCycleNRootID(ByVal v_iCycle As Integer, ByVal v_sRoot As String) As dsSDFSODEOD.BoAAASODEODSdfDataTable Implements ISDFSODEODService.GetScriptByCycleNRootID
        Dim _DT As New dsSDFSODEOD.BoAAASODEODSdfDataTable
        Dim _taSdf As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter

        _taSdf.Connection = RiskkCommon.GetConnection()
        ' The empty table created above is discarded; the caller receives the table the adapter
        ' query returns.
        _DT = _taSdf.GetScriptListByCycleNRootID(v_iCycle, v_sRoot)
        Return _DT
    End Function

    Public Function GetAllScriptList() As dsSDFSODEOD.BoAAASODEODSdfDataTable Implements ISDFSODEODService.GetAllScriptList
        Dim _DT As New dsSDFSODEOD.BoAAASODEODSdfDataTable
        Dim _taSdf As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter

        _taSdf.Connection = RiskkCommon.GetConnection()
        ' Unfiltered read of every script row across all cycles.
        _DT = _taSdf.GetData()
        Return _DT
    End Function

    Public Function GetScriptByRootID(ByVal v_sRoot As String) As dsSDFSODEOD.BoAAASODEODSdfDataTable Implements ISDFSODEODService.GetScriptByRootID
        Dim _DT As New dsSDFSODEOD.BoAAASODEODSdfDataTable
        Dim _taSdf As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter

        _taSdf.Connection = RiskkCommon.GetConnection()
        ' Unlike GetScriptByCycleNRootID, this filters on the root script ID alone, so rows from
        ' both cycles can appear.
        _DT = _taSdf.GetDataByRootScriptID(v_sRoot)
        Return _DT
    End Function

#End Region

#Region "PriceUpload"
    ''' <summary>
    ''' The integer filters default to 0 and are passed to the query as 0, not as null.
    ''' </summary>
    Public Function GetPriceUploadSettingByCommonCriteria(Optional v_sFuncName As String = Nothing, Optional v_sPath As String = Nothing, Optional v_iCycle As Integer = 0, Optional v_sProcess As Integer = 0, Optional v_iSequence As Integer = 0, Optional v_iUseFlag As Integer = 0, Optional v_iInActive As Integer = 0, Optional v_dtLastUploadDate As Date = Nothing) As dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable Implements ISDFSODEODService.GetPriceUploadSettingByCommonCriteria
        Dim _taScript As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        Dim _dtMasterAcct As New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim _dtLastUploadDate As Date?

        ' An omitted Date parameter holds Date's default value, and comparing to Nothing tests for
        ' that value. The query then gets a null filter instead of that date. For example, a call
        ' without v_dtLastUploadDate sends null, while passing a real date sends that date.
        If v_dtLastUploadDate = Nothing Then
            _dtLastUploadDate = Nothing
        Else
            _dtLastUploadDate = v_dtLastUploadDate
        End If

        _taScript.Connection = RiskkCommon.GetConnection()
        ' The string filters go through as given, so an omitted name or path reaches the query as
        ' Nothing.
        _dtMasterAcct = _taScript.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria(v_sFuncName, v_sPath, v_iCycle, v_sProcess, v_iSequence, v_iUseFlag, v_iInActive, _dtLastUploadDate)

        Return _dtMasterAcct

    End Function
    ''' <summary>
    ''' Delegates to ClassSODEOD and returns an untyped DataTable, unlike the typed tables elsewhere
    ''' in this region.
    ''' </summary>
    Public Function GetAllPriceUploadList(ByVal v_iCycle As Integer) As DataTable Implements ISDFSODEODService.GetAllPriceUploadList
        Dim m As New ClassSODEOD
        Return m.GetAllPriceUploadList(v_iCycle)
    End Function
#End Region
    ''' <summary>
    ''' Runs the GetFundGLCode query of the roll trial-balance check adapter for one company ID,
    ''' fund, GL code and start-to-end date range.
    ''' </summary>
    Public Function GetFundGLCode(v_vaCOID As String, v_dtStart As Date, v_dtEnd As Date, v_qFundCode As String, v_GLCode As String) As dsSDFSODEOD.sp_SYSAdvanceRollTBCheckDataTable Implements ISDFSODEODService.GetFundGLCode
        Dim _DT As New dsSDFSODEOD.sp_SYSAdvanceRollTBCheckDataTable
        Dim _taSdf As New dsSDFSODEODTableAdapters.sp_SYSAdvanceRollTBCheckTableAdapter

        _taSdf.Connection = RiskkCommon.GetConnection()
        _DT = _taSdf.GetFundGLCode(v_vaCOID, v_dtStart, v_dtEnd, v_qFundCode, v_GLCode)
        Return _DT
    End Function
    ''' <summary>
    ''' The Boolean result and the message written into r_sErrMesg both come from ClassSODEOD;
    ''' v_bEod is forwarded as given.
    ''' </summary>
    Public Function CycleSODCheck(v_iCycle As Integer, v_bEod As Boolean, ByRef r_sErrMesg As String) As Boolean Implements ISDFSODEODService.CycleSODCheck
        Dim m As New ClassSODEOD

        Return m.CycleSODCheck(v_iCycle, v_bEod, r_sErrMesg)
    End Function

    ''' <summary>
    ''' Delegates the sequence reset for the given cycle to ClassSODEOD and returns nothing to
    ''' report success.
    ''' </summary>
    Public Sub UpdateSODSequenceTo1(v_iCycle As Integer) Implements ISDFSODEODService.UpdateSODSequenceTo1
        Dim m As New ClassSODEOD

        m.UpdateSODSequenceTo1(v_iCycle)

    End Sub

    ''' <summary>
    ''' The six ByRef results (income, realised gain and FX gain, unrealised stock and exchange
    ''' gain, value return) are filled by ClassValuation. The Boolean is its own return value.
    ''' </summary>
    Public Function GetValReturn(v_sPrdType As String, v_dtBizDate As Date, v_dtLstBizDate As Date, v_dtPurchaseDate As Date, v_sMstID As String, v_sFundCode As String, v_sStockCode As String, v_dCurMVFC As Double, v_dCurLstMVFC As Double, v_dCurrUFV As Double, v_dYTM As Double, v_dCostFC As Double, v_dAccruedInterest As Double, v_dMstUnrealGainsStock As Double, v_dMstUnrealGainsExchg As Double, ByRef r_dIncome As Double, ByRef r_dRealGain As Double, ByRef r_dRealGainFx As Double, ByRef r_dUnRealGainStock As Double, ByRef r_dUnrealGainExchg As Double, ByRef r_dValReturn As Double) As Boolean Implements ISDFSODEODService.GetValReturn
        Dim m As New ClassValuation

        Try
            Return m.GetValReturn(v_sPrdType, v_dtBizDate, v_dtLstBizDate, v_sMstID, v_sFundCode, v_sStockCode, v_dCurMVFC, v_dCurLstMVFC, v_dCurrUFV, v_dYTM, v_dCostFC, v_dAccruedInterest, v_dMstUnrealGainsStock, v_dMstUnrealGainsExchg, 0, r_dIncome, r_dRealGain, r_dRealGainFx, r_dUnRealGainStock, r_dUnrealGainExchg, r_dValReturn)
        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its original stack trace, so the Try
            ' block changes nothing about error flow.
            Throw
        End Try
    End Function

    Public Function ChkUpdCycleSeq(v_iCycle As Integer, v_sScriptID As String, v_bUpd As Boolean, ByRef r_sMesg As String, Optional opt_bReval As Boolean = False) As Integer Implements ISDFSODEODService.ChkUpdCycleSeq
        Dim m As New ClassSODEOD
        Dim _bReval As Boolean = opt_bReval
        ' opt_bReval defaults to False when the caller omits it; r_sMesg is written by
        ' ClassSODEOD.
        Return m.ChkUpdCycleSeq(v_iCycle, v_sScriptID, v_bUpd, r_sMesg, _bReval)
    End Function

    Public Function CheckTranMV(v_dtBizDate As Date) As DsProRskMo.sp_GetTranMVCheckDataTable Implements ISDFSODEODService.CheckTranMV
        Dim _DT As DsProRskMo.sp_GetTranMVCheckDataTable
        Dim _ta As New DsProRskMoTableAdapters.sp_GetTranMVCheckTableAdapter

        _ta.Connection = RiskkCommon.GetConnection()
        ' Tags the check with the WCF caller's identity name, so this needs a call made inside a
        ' service operation with a security context.
        _DT = _ta.GetData(v_dtBizDate, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "")
        Return _DT
    End Function

    Public Function CheckNAV(v_dtValueDate As Date, v_dtLstValueDate As Date, v_sFundCode As String) As DsProGenUp.sp_BoNAVCheckDataTable Implements ISDFSODEODService.CheckNAV
        Dim _taSdf As New DsProGenUpTableAdapters.sp_BoNAVCheckTableAdapter
        Dim _DT As New DsProGenUp.sp_BoNAVCheckDataTable

        _taSdf.Connection = RiskkCommon.GetConnection()
        ' Besides the two value dates and fund, passes the global g_CompanyID and the caller's
        ' identity to the NAV check procedure.
        _DT = _taSdf.GetData(v_dtValueDate, v_dtLstValueDate, v_sFundCode, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "")
        Return _DT
    End Function

    Public Function GetCheckHolding(v_dtLstAccDate As Date, v_dtAccDate As Date, v_sFundCode As String) As DsProGenBo.sp_BoHoldingCheckDataTable Implements ISDFSODEODService.GetCheckHolding
        Dim sc As New ClassSODEOD

        ' The trailing False, 0 and "" are fixed arguments, so WCF callers cannot set them.
        Return sc.GetCheckHolding(v_dtLstAccDate, v_dtAccDate, v_sFundCode, False, 0, "")
    End Function

    Public Function GetCorpEvtcheck(v_dtAccDate As Date) As DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable Implements ISDFSODEODService.GetCorpEvtcheck
        Dim _taSdf As New DsProGenUpTableAdapters.sp_CorpEvtCheck2SecurityExerciseTableAdapter
        Dim _DT As New DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable

        _taSdf.Connection = RiskkCommon.GetConnection()
        ' Runs the corporate event exercise check for one accounting date, tagged with the
        ' caller's identity.
        _DT = _taSdf.GetDataByDate(v_dtAccDate, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "")
        Return _DT
    End Function

    Public Function GetValuationCheck(v_dtValDate As Date, v_sFundCode As String, v_iCycle As Integer) As DsProGenUp.sp_BoValuationCheckDataTable Implements ISDFSODEODService.GetValuationCheck
        Dim sc As New ClassSODEOD

        ' Forwards the valuation check for a fund, date and cycle to ClassSODEOD.
        Return sc.GetValuationCheck(v_dtValDate, v_sFundCode, v_iCycle)
    End Function

    Public Function GetIncompleteValList(v_sFundCode As String, v_dtValueDate As Date, v_iCycle As Integer) As DsProGenUp.pvBoDORDAVIOPositionMstHstSelectIncompleteValListDataTable Implements ISDFSODEODService.GetIncompleteValList
        Dim taDT As New DsProGenUpTableAdapters.pvBoDORDAVIOPositionMstHstSelectIncompleteValListTableAdapter
        Dim dtDT As New DsProGenUp.pvBoDORDAVIOPositionMstHstSelectIncompleteValListDataTable
        taDT.Connection = RiskkCommon.GetConnection()
        ' Lists positions whose valuation is incomplete for the fund, value date and cycle.
        dtDT = taDT.GetData(v_sFundCode, v_dtValueDate, v_iCycle)

        Return dtDT
    End Function

    Public Function GenSODEODExcp(ByRef r_iWarn As Integer, ByRef r_iCritcal As Integer, ByRef r_iIncompleteVal As Integer, ByRef r_iLstAvailVal As Integer, v_iCycle As Integer) As String Implements ISDFSODEODService.GenSODEODExcp
        Try
            Dim m As New ClassSODEOD
            ' ClassSODEOD fills the four counters ByRef. They reach the caller both as arguments
            ' and inside the returned text.
            m.GenSODEODExcp(r_iWarn, r_iCritcal, r_iIncompleteVal, r_iLstAvailVal, v_iCycle)
            ' Formats the counters into a multi-line summary. For example, 2 warnings, 0 critical,
            ' 5 incomplete and 1 last-available valuation give lines ending "Warning : 2",
            ' "Critical : 0", "Incomplete Valuation : 5" and "Last Available Valuation : 1".
            Return vbCrLf & "Please refer to Reasonable Check below" & vbCrLf & "Warning : " & r_iWarn & vbCrLf & "Critical : " & r_iCritcal & vbCrLf & "Incomplete Valuation : " & r_iIncompleteVal & vbCrLf & "Last Available Valuation : " & r_iLstAvailVal
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Sub UpdateSequencesSdf(v_DT As dsSDFSODEOD.BoAAASODEODSdfDataTable) Implements ISDFSODEODService.UpdateSequencesSdf
        Dim taSdf As New dsSDFSODEODTableAdapters.BoAAASODEODSdfTableAdapter

        taSdf.Connection = RiskkCommon.GetConnection()
        ' Auditing before Update matters because the table's row states still show pending
        ' inserts, edits and deletes. A successful adapter Update accepts those changes and resets
        ' the states.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, taSdf, "", v_DT, Nothing)
        ' Inserts, updates or deletes rows by their row state using the adapter's commands.
        ' Unchanged rows are not sent.
        taSdf.Update(v_DT)
    End Sub

    Public Sub UpdatePriceUploadSdf(v_DT As dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable) Implements ISDFSODEODService.UpdatePriceUploadSdf
        Dim taSdf As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter

        taSdf.Connection = RiskkCommon.GetConnection()
        ' Same audit-then-update order as UpdateSequencesSdf, for the price upload settings table.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, taSdf, "", v_DT, Nothing)
        taSdf.Update(v_DT)
    End Sub

    Public Function GetPriceUploadByPks(v_strFunctionName As String, v_strPath As String, v_iCycle As Integer, v_iProcess As Integer) As dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable Implements ISDFSODEODService.GetPriceUploadByPks
        Dim taSetSdf As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter

        taSetSdf.Connection = RiskkCommon.GetConnection()
        ' Looks up settings by function name, path, cycle and process, the four values this method
        ' passes as its key.
        Return taSetSdf.GetDataByPKs(v_strFunctionName, v_strPath, v_iCycle, v_iProcess)
    End Function

    Public Function CheckEODFlag(ByVal v_iCycle As Integer, ByRef r_sMeg As String) As Boolean Implements ISDFSODEODService.CheckEODFlag
        Dim sc As New ClassSODEOD

        ' ChkEodEnt on ClassSODEOD decides the result and writes any message into r_sMeg.
        Return sc.ChkEodEnt(v_iCycle, r_sMeg)
    End Function

    Public Function GetSODEODProcessTypeDesc(v_sProcessTypeID As String) As dsSDFSODEOD.BoAAASODEODProcessTypeSdfDataTable Implements ISDFSODEODService.GetSODEODProcessTypeDesc
        Dim _taStore As New dsSDFSODEODTableAdapters.BoAAASODEODProcessTypeSdfTableAdapter
        Dim _DT As dsSDFSODEOD.BoAAASODEODProcessTypeSdfDataTable

        _taStore.Connection = RiskkCommon.GetConnection()

        ' Returns the process type rows matching the ID; an unknown ID yields an empty table.
        _DT = _taStore.GetDataByProcessTypeID(v_sProcessTypeID)

        Return _DT
    End Function
    Public Function GetAdHocSODEODListByProcessID(ByVal v_sProcessTypeID As String) As dsSDFSODEOD.pBoAAASODEODAdHocSdfDataTable Implements ISDFSODEODService.GetAdHocSODEODListByProcessID
        Dim _DT As dsSDFSODEOD.pBoAAASODEODAdHocSdfDataTable
        Dim taSetSdf As New dsSDFSODEODTableAdapters.pBoAAASODEODAdHocSdfTableAdapter

        taSetSdf.Connection = RiskkCommon.GetConnection()

        ' Reads the ad hoc script list for one process type.
        _DT = taSetSdf.GetDataByProcessTypeID(v_sProcessTypeID)
        Return _DT
    End Function

    ''' <summary>
    ''' Replaces the whole ad hoc script list for one process type. Delete and inserts run in one
    ''' transaction, so readers never see a partly replaced list once it commits.
    ''' </summary>
    Public Function SaveSODEODAdHocSdf(v_DT As DataTable, v_sProcessTypeID As String) As Boolean Implements ISDFSODEODService.SaveSODEODAdHocSdf

        Try
            SaveSODEODAdHocSdf = False
            ' Left unassigned, tScope holds the enum's zero value, Required, so the scope joins an
            ' ambient transaction if one exists or starts a new one.
            Dim tScope As Transactions.TransactionScopeOption
            Dim ts As New TransactionScope(tScope, New TimeSpan(0, 5, 0)) 'max 300 secs
            Using (ts)
                Dim taSetSdf As New dsSDFSODEODTableAdapters.BoAAASODEODAdHocSdfTableAdapter
                Dim dtSetSdf As New dsSDFSODEOD.BoAAASODEODAdHocSdfDataTable
                Dim drSetSdf As dsSDFSODEOD.BoAAASODEODAdHocSdfRow

                taSetSdf.Connection = RiskkCommon.GetConnection()

                ' Deleting first makes this a full replace: an input table with no rows leaves the
                ' process type with no ad hoc scripts.
                taSetSdf.DeleteByProcessTypeID(v_sProcessTypeID)
                For i = 0 To v_DT.Rows.Count - 1
                    drSetSdf = dtSetSdf.NewBoAAASODEODAdHocSdfRow
                    drSetSdf.qProcessTypeID = v_sProcessTypeID
                    ' Only the qScriptID and Sequence columns are read from each input row; other
                    ' columns are ignored.
                    drSetSdf.qScriptID = v_DT(i).Item("qScriptID")
                    drSetSdf.Sequence = v_DT(i).Item("Sequence")
                    ' G_dtSysNow() is called per row, so rows in one save can carry slightly
                    ' different key-in times. All carry the same caller identity.
                    drSetSdf.KeyInDate = G_dtSysNow()
                    drSetSdf.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    dtSetSdf.AddBoAAASODEODAdHocSdfRow(drSetSdf)
                Next
                ' All new rows are in the Added state, so Update issues one insert per row on the
                ' connection enlisted in the scope.
                taSetSdf.Update(dtSetSdf)

                ' Complete only marks the scope for commit; the commit happens when Using disposes
                ' it. If anything throws before this line, disposal rolls back the delete and
                ' inserts together.
                ts.Complete()

            End Using
            ' Reached only after the scope commits; any failure rethrows instead of returning
            ' False.
            SaveSODEODAdHocSdf = True
        Catch ex As Exception
            Throw
        End Try

    End Function

    Public Function ImportTmpNorrotorDeut(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements ISDFSODEODService.ImportTmpNorrotorDeut
        Dim tsSDF As New ClassSODEOD
        ' Calls the shared method on ClassSODEOD; its Boolean and both message arguments come back
        ' unchanged.
        Return ClassSODEOD.ImportTmpNorrotorDeut(v_dtBoBizDate, r_sMesg, r_sErrMesg)
    End Function

    Public Function ImportTmpNorrotorCIMB(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements ISDFSODEODService.ImportTmpNorrotorCIMB
        Dim tsSDF As New ClassSODEOD
        ' Same pattern as ImportTmpNorrotorDeut, through a different shared ClassSODEOD import
        ' routine.
        Return ClassSODEOD.ImportTmpNorrotorCIMB(v_dtBoBizDate, r_sMesg, r_sErrMesg)
    End Function

    Public Function ImportNorrotorNAVIntoPriceSdf(v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements ISDFSODEODService.ImportNorrotorNAVIntoPriceSdf
        Dim tsSDF As New ClassSODEOD
        ' Forwards the business date to the shared ClassSODEOD routine named for importing NAV
        ' into the price settings; messages come back through the two ByRef strings.
        Return ClassSODEOD.ImportNorrotorNAVIntoPriceSdf(v_dtBoBizDate, r_sMesg, r_sErrMesg)
    End Function

    Public Function ImportShariahReclassTrn(v_sSCIndex As String, bUpdStatic As Boolean, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements ISDFSODEODService.ImportShariahReclassTrn
        Dim tsSDF As New ClassSODEOD
        ' Passes the index and the bUpdStatic switch to the shared ClassSODEOD routine, which also
        ' fills both ByRef messages.
        Return ClassSODEOD.ImportShariahReclassTrn(v_sSCIndex, bUpdStatic, r_sMesg, r_sErrMesg)
    End Function

End Class

#Region "RiskkAPI"

''' <summary>
''' Property-only container with no behaviour, carrying one stock's code, ISIN, currency, last price
''' and country ID.
''' </summary>
Public Class RiskkAPI_StockPriceData
    Public Property stockCode As String
    Public Property IsinCode As String
    Public Property currency As String
    Public Property lastPrice As Decimal
    Public Property qCountryId As String

End Class

#End Region


#Region "PriceSdf"
''' <summary>
''' Property-only container pairing a country ID with an ISIN.
''' </summary>
Public Class PriceByIsinList
    Public Property qCountryId As String
    Public Property isin As String

End Class

#End Region

End Namespace
