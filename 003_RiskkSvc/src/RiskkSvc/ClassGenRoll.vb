' Runs back-office roll work through stored-procedure table adapters and a set of per-instrument
' worker classes. Roll starts one product roll directly in the database. RollPendingList reads the
' queued roll requests and sends each row, by its roll index, to the matching roll or revaluation
' routine. It then deletes the handled queue entries, all inside one transaction scope that
' commits only when every row has gone through. UpdateTrnDefLCDNCDMatDate runs a single update
' procedure under its own scope. Both Roll and UpdateTrnDefLCDNCDMatDate pass the global company
' ID and the current identity to their procedures.
Imports ValmeLor
Imports System.Transactions
Namespace RiskkSvc
Public Class ClassGenRoll
    ''' <summary>
    ''' Runs the product roll as one stored-procedure call. The date, product type, fund, stock and
    ''' master ID go through unchanged, with the company ID and caller identity added. Nothing is
    ''' returned to the caller.
    ''' </summary>
    Public Sub Roll(ByVal v_dtStartDate As Date, ByVal v_sProdType As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String)
        Dim TAldt As New DsProGenBoTableAdapters.spRollByProductTableAdapter
        TAldt.Connection = RiskkCommon.GetConnection
        ' CommandTimeout is in seconds, so the call may run up to one hour before the client gives
        ' up on it.
        TAldt.CommandTimeout = 3600
        ' The returned table is discarded; only the procedure's side effects matter here.
        TAldt.GetData(v_dtStartDate, g_CompanyID, RiskkUtility.GetPrimaryIdentity, v_sProdType, v_sFundCode, v_sStockCode, v_sMasterID)
    End Sub


    ''' <summary>
    ''' The fund and stock defaults of "%%" are passed straight to the pending-list query. r_sMesg
    ''' is written only when the feature is disabled or the whole list succeeds, so on an exception
    ''' it keeps whatever the caller passed in.
    ''' </summary>
    Public Shared Sub RollPendingList(ByRef r_sMesg As String, Optional ByVal v_sFundCode As String = "%%", Optional ByVal v_sStockCode As String = "%%")
        Dim scope As TransactionScope
        ' Required joins a caller's ambient transaction if there is one. If the whole loop runs
        ' past ten minutes, the transaction is aborted.
        scope = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New TimeSpan(0, 10, 0))  ' 10 minutes
        Try
            Using scope
                ' Only the exact string "False" disables the run; any other value, including an
                ' empty one, lets it proceed.
                If RiskkUtility.GetSetting(g_CompanyID, "AutoRollPendingList") = "False" Then
                    r_sMesg = "Roll ALL Pending List disable. Please activate at Global Setting!"
                    ' Leaving the Using block without Complete ends the scope uncommitted, which
                    ' is harmless here because nothing has been written yet.
                    Exit Sub
                End If
                Dim TASelectPendingList As New dsSDFSystemTableAdapters.spSelectRollPendingListTableAdapter
                TASelectPendingList.Connection = RiskkCommon.GetConnection
                Dim DtSelectPendingList As New dsSDFSystem.spSelectRollPendingListDataTable
                DtSelectPendingList = TASelectPendingList.GetData(v_sFundCode, v_sStockCode)
                ''get pending list paling awal lets say tgl 2019 01 01.. terus roll tgl 2019 01 01 to today

                'Call koleksi class
                Dim oClassEquity As New ClassEquity
                ' Each worker is created once and reused for every row of the list.
                Dim oClassBond As New ClassBond
                Dim oClassRollCash As New ClassRollCash
                Dim oClassDerivative As New ClassDerivative
                Dim oClassFWD As New ClassFWD
                Dim oClassIRS As New ClassIRS
                Dim oClassLNK As New ClassLNK
                Dim oClassSBL As New ClassSBL
                Dim oClassBndValuation As New ClassBndValuation
                Dim oClassCshValuation As New ClassCshValuation
                Dim oClassEqtValuation As New ClassEqtValuation
                Dim oClassDevValuation As New ClassDevValuation
                Dim oClassFWDValuation As New ClassFWDValuation
                Dim oClassDCIValuation As New ClassDCIValuation
                Dim oClassIRSValuation As New ClassIRSValuation
                Dim oClassSblValuation As New ClassSblValuation
                Dim oClassAccounting As New ClassAccounting
                Dim oClassSODEOD As New ClassSODEOD
                ' The business date is read once, so every revaluation and gains roll in this run
                ' ends on the same to-date.
                Dim dtToDate As Date = RiskkUtility.GetBoBizDate(0, 0)
                Dim iCycle As Integer = 0
                For i As Integer = 0 To DtSelectPendingList.Rows.Count - 1
                    ' iCycle is only consumed by the revaluation cases below. Indices 0 and 4
                    ' always get 0. Fund-wide rows (stock "%%") take the fund cycle, index 7 takes
                    ' the cash cycle, and any other row takes the close cycle. For example, an
                    ' index 8 row with stock "%%" passes GetFundCycle(fund) to EQTRevaluation.
                    If DtSelectPendingList(i).qRollIndex = 0 Or DtSelectPendingList(i).qRollIndex = 4 Then
                        '// fundcode - Init Fund Dan All Fund
                        iCycle = 0
                    Else
                        If DtSelectPendingList(i).qStockCode = "%%" Then
                            iCycle = RiskkUtility.GetFundCycle(DtSelectPendingList(i).qFundCode)
                        Else
                            If DtSelectPendingList(i).qRollIndex = 7 Then
                                '//Cash juga butuh cannot run berdasarkan Cash Matrix
                                iCycle = RiskkUtility.GetCashCycle(DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                            Else
                                iCycle = RiskkUtility.GetCloseCycle(DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                            End If
                        End If
                    End If

                    ' Indices with no Case here, such as 10 or 22, run nothing, but their queue
                    ' entry is still deleted below.
                    Select Case DtSelectPendingList(i).qRollIndex
                        Case 0
                            oClassAccounting.RollTB(DtSelectPendingList(i).RollStartDate, DtSelectPendingList(i).qFundCode, 0)
                        Case 1
                            oClassEquity.RollEQT(DtSelectPendingList(i).RollStartDate, DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, "", True, False, 0)
                        Case 2
                            oClassBond.RollBond(DtSelectPendingList(i).RollStartDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, "%%", False)
                        Case 3
                            oClassRollCash.RollCSHNew("%%", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, DtSelectPendingList(i).RollStartDate, "", False)
                        Case 4
                            oClassSODEOD.RollNav(0, DtSelectPendingList(i).RollStartDate, DtSelectPendingList(i).qFundCode, "", "", 0)
                        Case 5
                            oClassSODEOD.RollGains(DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                        Case 6
                            ' Unlike the other revaluations, the bond start date is first passed
                            ' through GetWeekDay rather than used as is.
                            oClassBndValuation.BondRevaluation(iCycle, 0, RiskkUtility.GetWeekDay(DtSelectPendingList(i).RollStartDate, 0), dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, True)
                        Case 7
                            oClassCshValuation.CSHRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                        Case 8
                            oClassEqtValuation.EQTRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, 1)
                        Case 9
                            oClassDevValuation.DEVRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                        Case 11
                            oClassDerivative.RollDerivative(DtSelectPendingList(i).RollStartDate, DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, "%%", "", False)
                        Case 16
                            oClassLNK.RollLNK("%%", "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, DtSelectPendingList(i).RollStartDate, False)
                        Case 17
                            oClassIRS.RollIRS(DtSelectPendingList(i).RollStartDate, DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, "%%", "", False)
                        Case 18
                            oClassFWD.RollFWD("%%", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, DtSelectPendingList(i).RollStartDate, "", False)
                        Case 19
                            oClassFWDValuation.FWDRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                        Case 20
                            oClassDCIValuation.DCIRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                        Case 21
                            oClassIRSValuation.IRSRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                        Case 27
                            oClassSBL.RollSBL(DtSelectPendingList(i).RollStartDate, DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, "", False)
                        Case 28
                            oClassSblValuation.SBLRevaluation(iCycle, 2, DtSelectPendingList(i).RollStartDate, dtToDate, "", DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode)
                    End Select


                    '20190704= kalau pair 99- di closeset- maka yg resolve/delete pending list yg pair nya saja
                    '//Kalau berhasil roll atau closeset- pending listnya dihapus, yang pair dihapus

                    ClassSystem.DeleteBoDORDAVIORollPendingListByKeyStartDate(DtSelectPendingList(i).qRollIndex, DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, DtSelectPendingList(i).RollStartDate, False)
                    ' A row is removed together with its partner entry for the same fund, stock
                    ' and start date; 99 marks a row with no partner. For example, a row with
                    ' index 2 and RollPair 6 deletes both the index 2 and the index 6 entries.
                    If DtSelectPendingList(i).RollPair <> 99 Then
                        ClassSystem.DeleteBoDORDAVIORollPendingListByKeyStartDate(DtSelectPendingList(i).RollPair, DtSelectPendingList(i).qFundCode, DtSelectPendingList(i).qStockCode, DtSelectPendingList(i).RollStartDate, False)
                    End If

                Next

                r_sMesg = "100% Completed - Roll ALL Pending List Completed"
                ' Complete is reached only after every row is processed, so any exception skips it
                ' and none of the work inside the ambient transaction commits.
                scope.Complete()
            End Using
        Catch ex As Exception
            Dim ss As String = ex.Message
            scope.Dispose()
            ' The exception goes back to the caller, who must handle the failed roll.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Runs a single update procedure with the current identity and company ID, committed only when
    ''' the call returns without error.
    ''' </summary>
    Public Shared Sub UpdateTrnDefLCDNCDMatDate()
        Dim scope As TransactionScope
        ' As in RollPendingList, this joins any ambient transaction and allows ten minutes.
        scope = New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, New TimeSpan(0, 10, 0))  ' 10 minutes
        Try
            Using scope
                Dim TAUpdateTrnDefLCDNCDMatDate As New DsProGenBoTableAdapters.spUpdateTrnDefLCDNCDMatDateTableAdapter
                TAUpdateTrnDefLCDNCDMatDate.Connection = RiskkCommon.GetConnection
                TAUpdateTrnDefLCDNCDMatDate.GetData(RiskkUtility.GetPrimaryIdentity, g_CompanyID)
                scope.Complete()
            End Using
        Catch ex As Exception
            Dim ss As String = ex.Message
            scope.Dispose()
            Throw ex
        End Try
    End Sub


End Class
End Namespace
