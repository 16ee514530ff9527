' Books SBL deal, recall and billing transactions as position-transaction rows and rebuilds the
' daily master-history balances those rows feed. New deals and recalls both go through
' ExecuteSBLTran, which fills one row and hands it to ClassTransaction for AddTran and then
' CommitTran. Recalls reuse the original deal's master ID, so UpdateMaster can net their negative
' face value against that master. RollSBL replays committed transactions weekday by weekday into
' master history and then triggers revaluation. The interest and billing routines price recalls
' from the daily interest table and post billing rows, then set processed flags on both the
' interest and transaction tables.
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
''' <summary>
''' No method reads the instance fields; each call builds its own table adapters on
''' FendarenCommon.GetConnection, so callers such as RollSBL and ExecuteSBLMaturity create a fresh
''' instance per operation.
''' </summary>
Public Class ClassSBL
    Private SBL_sErrMsg As String
    Private SBL_sSODEOD As String
    Private SBL_iBarRow As Integer

    ''' <summary>
    ''' Books a new deal by running ExecuteSBLTran inside a five-minute transaction scope and
    ''' returns True only when it finishes without an exception. On failure the scope is not
    ''' completed, so the written row is rolled back, and the exception text is returned through
    ''' v_sErrMsg. The trade date doubles as the purchase date, and the maturity amount and
    ''' recall-return method are passed as zero.
    ''' </summary>
    Public Function SBLDeal(ByVal v_sqEventTrxID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sqTrnCode As String,
                                ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dUnitFaceValue As Double,
                                ByVal v_sCLACode As String, ByVal v_dFeeRate As Double, ByRef v_sErrMsg As String, ByVal v_dtSettleDate As Date) As Boolean
        Dim bCreateTrnOK As Boolean = False
        Dim s As TransactionScopeOption = Nothing
        ' Nothing for an enum is its zero value, TransactionScopeOption.Required, so this scope
        ' joins an ambient transaction if one exists and otherwise starts a new one.
        Dim ts As TransactionScope = New TransactionScope(s, New TimeSpan(0, 5, 0))
        Using (ts)
            Try
                Dim dtMtDt As Date

                dtMtDt = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode), 0)
                Dim LenID As Integer = Len(v_sqEventTrxID)
                ' An empty transaction ID is passed; in the non-ZM branch the new row's own event
                ' ID becomes its parcel and master key instead.
                ExecuteSBLTran("", v_sqTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dUnitFaceValue, v_sCLACode, v_dFeeRate, v_dtMaturityDate, 0, v_dtTradeDate,
                             "", v_dtSettleDate, 0)
                ' Complete has to run before the Using block ends, otherwise everything
                ' ExecuteSBLTran wrote is rolled back.
                ts.Complete()
                bCreateTrnOK = True
            Catch ex As Exception
                ts.Dispose()
                v_sErrMsg = ex.Message
            End Try
        End Using
        Return bCreateTrnOK
    End Function

    ''' <summary>
    ''' Builds one position-transaction row and commits it through ClassTransaction. Trn code ZM is
    ''' a recall against an existing parcel, and any other code is booked as a new deal. Exceptions
    ''' are rethrown, so the caller decides the outcome.
    ''' </summary>
    Public Sub ExecuteSBLTran(ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dTrnUnitFaceValue As Double,
                           ByVal v_sCLACode As String, ByVal v_dFeeRate As Double, ByVal v_dtMaturityDate As Date, ByVal v_dMaturityAmt As Double,
                           ByVal v_dtPurchaseDate As Date, ByVal v_sRemarks As String, ByVal v_dtSettleDate As Date, ByVal v_iRecallReturn As Integer)


        Try

            Dim ts As New TimeSpan(0, 0, 50)
            Dim DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow
            Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            Dim TranOpt As New System.Transactions.TransactionOptions
            TranOpt.IsolationLevel = System.Transactions.IsolationLevel.Serializable

            ' Recall branch: v_sTrnID is the event ID of the original deal, so sTranID rebuilds
            ' that deal's master ID. For example, fund F1 and parcel E9 give F1*E9, which lets
            ' UpdateMaster find and reduce the same master.
            If v_sTrnCode = "ZM" Then
                Dim dtmtdt As Date = GetBoBizDate(0, 1)
                Dim sTranID As String = v_sFundCode & "*" & v_sTrnID
                Dim clsTrn As New ClassTransaction
                Dim clsSBL As New ClassSBL
                Dim dRank As Double = CDbl(GetDesc("qRank", "aaDORDAVIOCounterPartySdf", "qCPCode", v_sCLACode, ""))
                DRTran = clsTrn.InitTranDR(DTTran)
                With DRTran
                    .qEventTrxID = RiskkRunNo(g_CompanyID, "SBL")
                    ' The recall-return indicator passed in by ExecuteSBLMaturity is kept in
                    ' qTranMethod.
                    .qTranMethod = v_iRecallReturn
                    .qTrnCode = v_sTrnCode
                    .qProductType = "SBL"
                    .qFundCode = v_sFundCode
                    .TradeDate = v_dtTradeDate
                    .ValueDate = v_dtTradeDate
                    .PayDate = v_dtSettleDate
                    .MaturityDate = v_dtMaturityDate
                    .AccDate = v_dtSettleDate
                    .ProcessDate = G_dtSysNow()
                    .qCPCode = v_sCLACode
                    .qStockCode = v_sStockCode
                    .TranYTM = v_dFeeRate
                    ' Face value is stored negated. Recalling 1,000 units writes -1,000, and
                    ' UpdateMaster later adds that to the master balance, so 5,000 becomes 4,000.
                    .UnitFaceValue = CDec(v_dTrnUnitFaceValue) * -1
                    .qMasterID = sTranID
                    .PurchaseDate = v_dtPurchaseDate
                    ' The accrued interest passed in becomes TranPreAcq, and income is set to its
                    ' negative; for example, 12.35 gives an income of -12.35.
                    .TranPreAcq = v_dMaturityAmt
                    .TranIncome = .TranPreAcq * -1
                    .TranExpenses = 0
                    .SCNetProceed = 0
                    .Remarks = v_sRemarks
                    .ParcelID = v_sTrnID
                    .SettFlag = SettlementStatus.Unsettle
                    .ExchgRateSF = 1
                    .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .DealerKeyInDate = G_dtSysNow()
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    ' Inv type is resolved last because it depends on the fund, stock, product
                    ' type, accounting date and master ID set above.
                    .qInvType = GetTranInvType(.qFundCode, .qStockCode, .qProductType, .AccDate, .qMasterID, False)
                End With
                ' This branch opens no transaction scope of its own around AddTran and CommitTran.
                clsTrn.AddTran(DTTran, DRTran, True, "", "S01")
                clsTrn.CommitTran(DTTran)

            Else
                Dim clsTrn As New ClassTransaction
                DRTran = clsTrn.InitTranDR(DTTran)
                With DRTran
                    .qEventTrxID = RiskkRunNo(g_CompanyID, "SBL")
                    .qTrnCode = v_sTrnCode
                    .qProductType = "SBL"
                    .qAssetAccType = "600"
                    .qFundCode = v_sFundCode
                    .TradeDate = v_dtTradeDate
                    .ValueDate = v_dtTradeDate
                    .PayDate = v_dtSettleDate
                    .MaturityDate = v_dtMaturityDate
                    .AccDate = v_dtSettleDate
                    ' ProcessDate is the trade date here, whereas the recall branch stamps the
                    ' current system time.
                    .ProcessDate = v_dtTradeDate
                    .qCPCode = v_sCLACode
                    .qStockCode = v_sStockCode
                    .TranYTM = v_dFeeRate
                    .UnitFaceValue = v_dTrnUnitFaceValue
                    ' A new deal is its own master: the master ID is the fund plus * plus the
                    ' fresh event ID. ParcelID repeats the event ID, and recalls later pass that
                    ' value back as v_sTrnID.
                    .qMasterID = .qFundCode & "*" & .qEventTrxID
                    .PurchaseDate = v_dtTradeDate
                    .ParcelID = .qEventTrxID
                    .SettFlag = SettlementStatus.Unsettle
                    .ExchgRateSF = 1
                    .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .DealerKeyInDate = G_dtSysNow()
                    .KeyInDate = G_dtSysNow()
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .qInvType = GetTranInvType(.qFundCode, .qStockCode, .qProductType, .AccDate, .qMasterID, False)
                End With
                ' A default-option scope joins the ambient transaction opened by SBLDeal when
                ' there is one. Its Complete then does not commit by itself; the outer scope still
                ' has to complete.
                Dim T As New TransactionScope
                Using (T)
                    clsTrn.AddTran(DTTran, DRTran, True, "", "S01")
                    clsTrn.CommitTran(DTTran)
                    T.Complete()
                End Using

            End If
        Catch ex As Exception
            Throw ex

        End Try


    End Sub
    ''' <summary>
    ''' Applies one transaction to master history. When bNewRec is True, it seeds r_DRMstHst from
    ''' the transaction and registers it through r_ClsMst, which must then be supplied. Otherwise
    ''' only ZM and ZO transactions change anything: their face value is added to each live row of
    ''' r_DTMstHst that carries the same master ID. Any other code on an existing master leaves it
    ''' untouched.
    ''' </summary>
    Public Sub UpdateMaster(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable,
                       ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByRef bNewRec As Boolean,
                       Optional ByRef r_ClsMst As ClassMaster = Nothing)
        Dim dSCNetProceed As Double
        If bNewRec = True Then
            r_DRMstHst.qMasterID = r_DRTran.qMasterID
            r_DRMstHst.qProductType = "SBL"
            r_DRMstHst.PurchaseDate = r_DRTran.TradeDate
            r_DRMstHst.MaturityDate = r_DRTran.MaturityDate
            r_DRMstHst.qFundCode = r_DRTran.qFundCode
            r_DRMstHst.qStockCode = r_DRTran.qStockCode
            r_DRMstHst.ParcelID = r_DRTran.ParcelID
            r_DRMstHst.UnitFaceValue = r_DRTran.UnitFaceValue
            r_DRMstHst.PurchaseYTM = r_DRTran.TranYTM
            ' The close cycle is recomputed from the fund and stock rather than copied from the
            ' transaction, in both the new and the existing path.
            r_DRMstHst.CloseCycle = GetCloseCycle(r_DRTran.qFundCode, r_DRTran.qStockCode)
            r_DRMstHst.qInvType = r_DRTran.qInvType
        Else
            If (r_DRTran.qTrnCode = "ZM" Or r_DRTran.qTrnCode = "ZO") Then
                Dim dUFV As Decimal = r_DRTran.UnitFaceValue
                dSCNetProceed = Math.Abs(r_DRTran.SCNetProceed)
                For i As Integer = 0 To r_DTMstHst.Rows.Count - 1
                    ' Rows already marked Deleted are skipped because reading their column values
                    ' throws.
                    If r_DTMstHst(i).RowState <> DataRowState.Deleted Then
                        If r_DRTran.qMasterID = r_DTMstHst(i).qMasterID Then
                            r_DTMstHst(i).CloseCycle = GetCloseCycle(r_DTMstHst(i).qFundCode, r_DTMstHst(i).qStockCode)
                            ' The sign of the transaction's face value decides the direction;
                            ' ExecuteSBLTran writes ZM rows as negative, so they lower the
                            ' balance.
                            r_DTMstHst(i).UnitFaceValue = r_DTMstHst(i).UnitFaceValue + dUFV
                        End If
                    End If
                Next
            End If
        End If
        ' Registration happens only after every field above has been filled.
        If bNewRec = True Then r_ClsMst.AddMaster(r_DTMstHst, r_DRMstHst, True)
    End Sub

    ''' <summary>
    ''' Rebuilds master history for one fund and stock from v_dtStartDate onward. It deletes the
    ''' existing SBL history, then for each weekday copies the previous weekday's balances forward
    ''' and applies that day's transactions. Finally it revalues the range unless ov_bSkipVal is
    ''' True.
    ''' </summary>
    Public Sub RollSBL(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String, Optional ByVal ov_bSkipVal As Boolean = False)
        Dim cntMst As Integer = 0
        Dim sCID As String = g_CompanyID
        Dim dtFr As Date
        Dim dtTo As Date
        Dim dtEPrev As Date
        ' Both ends are snapped with GetWeekDay at offset 0, the end being the current business
        ' date, and the loop below advances one weekday at a time.
        dtFr = GetWeekDay(v_dtStartDate, 0)
        dtTo = GetWeekDay(GetBoBizDate(0, 0), 0)
        Dim MstHstTA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dtOnly As New Date
        MstHstTA.Connection = FendarenCommon.GetConnection
        ' SBL history from the start date onward is removed first, so the replay below does not
        ' add to old balances.
        MstHstTA.DeleteForRollAsset(v_dtStartDate, g_CompanyID, v_sFundCode, v_sStockCode, "SBL", "%%")
        dtOnly = dtFr
        Dim tDays As Long = DateDiff(DateInterval.Day, dtFr, dtTo)
        If tDays = 0 Then tDays = 1
        Do While dtOnly <= dtTo
            Dim iDays As Long = DateDiff(DateInterval.Day, dtOnly, dtTo)
            Dim iPercentage As Integer = CInt((CInt(tDays - iDays) * 100) / tDays)

            dtEPrev = GetWeekDay(dtOnly, -1)
            cntMst = 0
            ' Master balance is maintained at weekday level no weekend 
            ' so if the next day is a holiday (e.g. sat or sun) we need to 
            ' apply the sbl interest on these days
            Dim DupMstHstTA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            DupMstHstTA.Connection = FendarenCommon.GetConnection
            ' Copies the previous weekday's master rows onto the current day before the day's
            ' transactions are applied; cntMst is passed on to the history query below.
            DupMstHstTA.DuplicateLastMst(dtEPrev, dtOnly, v_sFundCode, v_sStockCode, "SBL", "%%", cntMst)

            Dim DTMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Dim MstTA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter

            MstTA.Connection = FendarenCommon.GetConnection
            Dim TranTA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            TranTA.Connection = FendarenCommon.GetConnection
            Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            Dim ClsTran As New ClassTransaction
            ' Only transactions whose accounting date is this day are replayed; for deals and
            ' recalls booked by ExecuteSBLTran, that is the settle date.
            DTTran = TranTA.GetDataByFundNStockNAccDTNProdType_SBL(sCID, v_sFundCode, v_sStockCode, dtOnly, "SBL")
            Dim DTTranEvent As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            Dim TranTA_EventID As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            TranTA_EventID.Connection = FendarenCommon.GetConnection
            For Each DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow In DTTran.Rows
                ' Each row is re-read by event ID into a separate table, and UpdateMaster and
                ' CommitTran work on that copy.
                DTTranEvent = TranTA_EventID.GetDataByEventID(DRTran.qEventTrxID)
                Dim sMasterID As String = DTTranEvent(0).qMasterID
                Dim clsSBL As New ClassSBL
                DTMstHst = MstTA.GetDataByHistoryDateNMasterID(dtOnly, sMasterID, cntMst)
                Dim DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
                If DTMstHst.Rows.Count > 0 Then
                    DRMstHst = DTMstHst.Rows(0)
                Else
                    DRMstHst = Nothing
                End If
                Dim clsMst As ClassMaster
                ' If no history row exists for this master on this day, no balance was carried
                ' forward. A new master row is then created, dated at the transaction's accounting
                ' date and seeded by UpdateMaster.
                If DRMstHst Is Nothing Then
                    clsMst = New ClassMaster
                    DRMstHst = clsMst.InitMasterHstDR(DTMstHst)
                    DTTranEvent(0).qMasterID = sMasterID
                    DRMstHst.HistoryDate = DTTranEvent(0).AccDate
                    DRMstHst.qMasterFlag = cntMst
                    DRMstHst.ValMethod = "S01"
                    clsSBL.UpdateMaster(DTTranEvent(0), DTMstHst, DRMstHst, True, clsMst)
                    ClsTran.CommitTran(DTTranEvent)

                Else
                    DRMstHst.ValMethod = "S01"
                    DRMstHst.CloseCycle = GetCloseCycle(DTTranEvent(0).qFundCode, DTTranEvent(0).qStockCode)
                    clsSBL.UpdateMaster(DTTranEvent(0), DTMstHst, DRMstHst, False)
                    ClsTran.CommitTran(DTTranEvent)
                End If
                ' A master whose balance reaches zero, for example after a full recall, is deleted
                ' before saving, so it is not carried forward to the next weekday.
                If DRMstHst.UnitFaceValue = 0 Then DTMstHst(0).Delete()
                MstTA.Update(DTMstHst)
            Next
            ' On the final day, the last balances are also copied forward to 1-Jan-3000, so
            ' lookups dated after the current business date still find a row.
            If dtOnly = dtTo Then
                Dim LastMstHstTA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
                LastMstHstTA.Connection = FendarenCommon.GetConnection
                LastMstHstTA.DuplicateLastMst(dtOnly, ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000"), v_sFundCode, v_sStockCode, "SBL", "%%", 1)
            End If
            dtOnly = GetWeekDay(dtOnly, 1)
        Loop
        ' Added on 06-Jan-2009 for SBL Accre and Pre acq interest accrual and re-valuation
        If ov_bSkipVal = False Then
            ' force it to revalue for SBL 
            Dim clsSBL As New ClassSblValuation
            ' Revaluation runs twice over the same date range, first with 0 and then with 1 as the
            ' first argument, and both runs append to r_sWarningMsg.
            clsSBL.SBLRevaluation(0, 2, dtFr, dtTo, r_sWarningMsg, v_sFundCode, v_sStockCode)
            clsSBL.SBLRevaluation(1, 2, dtFr, dtTo, r_sWarningMsg, v_sFundCode, v_sStockCode)
        End If
    End Sub

    ''' <summary>
    ''' Books a recall of v_dRecallQty against the deal whose event ID is v_sParcelID. Interest is
    ''' priced for the day before settlement. The ZM row reuses the original counterparty, fee rate
    ''' and purchase date, and uses the settle date as its maturity and accounting date.
    ''' </summary>
    Public Function ExecuteSBLMaturity(ByVal v_dtRecallDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sParcelID As String, ByVal v_dRecallQty As Double, ByVal v_iRecallReturn As Integer) As Boolean
        Dim clsSBLMt As New ClassSBL
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DTTranTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        DTTranTA.Connection = FendarenCommon.GetConnection
        DTTran = DTTranTA.GetDataByEventID(v_sParcelID)
        If DTTran.Rows.Count > 0 Then
            Dim DRMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            Dim DTMstHstTA As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            DTMstHstTA.Connection = FendarenCommon.GetConnection
            Dim dtAccDate As Date = v_dtSettleDate
            ' This steps back one calendar day, not one working day.
            dtAccDate = dtAccDate.AddDays(-1)
            Dim dSBLInt As Double = GetSBLInterestByMasterIDDate(DTTran(0).qMasterID, dtAccDate, v_dRecallQty)
            clsSBLMt.ExecuteSBLTran(v_sParcelID, "ZM", DTTran(0).qFundCode, DTTran(0).qStockCode, v_dtRecallDate, v_dRecallQty, DTTran(0).qCPCode, DTTran(0).TranYTM, v_dtSettleDate, dSBLInt, DTTran(0).PurchaseDate, "", v_dtSettleDate, v_iRecallReturn)
        End If

        ' This returns False when no transaction matches the parcel ID and nothing is booked.
        Return DTTran.Rows.Count > 0
    End Function
    ''' <summary>
    ''' Reprices each unsettled SBL maturity transaction returned by the adapter. Interest is looked
    ''' up for the day before the row's accounting date and written to pre-acquisition and income.
    ''' GL codes and accounting amounts are then refreshed, and all rows are committed together in
    ''' one CommitTran call.
    ''' </summary>
    Public Sub RollSBLInterest()
        Dim DTTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DTTranTA As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        DTTranTA.Connection = FendarenCommon.GetConnection
        Dim dCntFac As Integer
        DTTran = DTTranTA.GetSBLUnsettleMaturityTrn()
        If DTTran.Rows.Count > 0 Then
            dCntFac = 100 / DTTran.Rows.Count
            For i As Integer = 0 To DTTran.Rows.Count - 1
                Dim dtAccDate As Date = DTTran(i).AccDate
                dtAccDate = dtAccDate.AddDays(-1)
                ' Recall rows store face value negated, so multiplying by -1 restores the recalled
                ' quantity that GetSBLInterestByMasterIDDate compares with the master balance.
                Dim dSBLInt As Double = GetSBLInterestByMasterIDDate(DTTran(i).qMasterID, dtAccDate, DTTran(i).UnitFaceValue * -1)
                Dim dRank As Double = CDbl(GetDesc("qRank", "aaDORDAVIOCounterPartySdf", "qCPCode", DTTran(i).qCPCode, ""))
                DTTran(i).TranPreAcq = dSBLInt
                DTTran(i).TranIncome = DTTran(i).TranPreAcq * -1
                DTTran(i).TranExpenses = 0
                Dim ClsAcc As New ClassAccounting
                ' The Acc amounts below are read from this same ClsAcc instance right after the
                ' call, so the call has to come first.
                DTTran(i).qAssetAccType = ClsAcc.GetTranAccGLCode(DTTran(i).SCNetProceed, DTTran(i).TranAmortAccre, DTTran(i).qFundCode, DTTran(i).qStockCode, DTTran(i).qTrnCode, DTTran(i).qInvType, Nothing, Nothing, "600")
                DTTran(i).AccPreAcq = ClsAcc.AccTranPreAcq
                DTTran(i).AccTI = ClsAcc.AccTranTI
                DTTran(i).AccExpenses = ClsAcc.AccTranExpenses
            Next
            Dim ClsTran As New ClassTransaction
            ClsTran.CommitTran(DTTran)
        End If
    End Sub
    ''' <summary>
    ''' Returns the accrued interest for v_dtInterestDate, rounded to 2 decimals, only when
    ''' v_dMaturedQuantity equals the master balance on the previous working day. A partial
    ''' quantity, or a date with no interest row, gives 0. For example, with a balance of 5,000 and
    ''' accrued interest of 12.3456, recalling 5,000 gives 12.35 and recalling 3,000 gives 0.
    ''' </summary>
    Public Function GetSBLInterestByMasterIDDate(ByVal v_sMasterID As String, ByVal v_dtInterestDate As Date, ByVal v_dMaturedQuantity As Double) As Double
        Dim DTRate As New dsBelnoVelBo.BoSblDailyIntTrnDataTable
        Dim DTDailyRateTA As New dsBelnoVelBoTableAdapters.BoSblDailyIntTrnTableAdapter
        DTDailyRateTA.Connection = FendarenCommon.GetConnection
        Dim DRBM As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim DTBM As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        DTBM.Connection = FendarenCommon.GetConnection
        ' The working-day calendar comes from the company's country, and the balance is read one
        ' working day before the interest date with a master flag of 0.
        DRBM = DTBM.GetDataByHistoryDateNMasterID(WorkDay(v_dtInterestDate, -1, GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")), v_sMasterID, 0)
        DTRate = DTDailyRateTA.GetDataByMasterIDInterestDate(v_sMasterID, v_dtInterestDate)
        If DTRate.Rows.Count > 0 Then
            ' The comparison is exact equality on Double, so the quantity must match the stored
            ' balance exactly.
            If v_dMaturedQuantity = CDbl(DRBM(0).UnitFaceValue) Then
                GetSBLInterestByMasterIDDate = Math.Round(CDbl(DTRate(0).AccruedInterest), 2)
            Else
                GetSBLInterestByMasterIDDate = 0
            End If
        Else
            GetSBLInterestByMasterIDDate = 0
        End If
    End Function

    ''' <summary>
    ''' Posts one ZB billing transaction per row returned for the bill date, stock and counterparty.
    ''' Inside one transaction scope it then commits those rows, generates the billing and archive
    ''' master, and flags the interest and transaction rows. The rows are built before the scope
    ''' opens; only the writes are grouped.
    ''' </summary>
    Public Sub SBLBillingEvent(ByVal v_sStockcode As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dtBillDate As Date, ByVal v_sRemarks As String)
        Dim clstrx As New ClassTransaction
        Dim taBilling As New Global.RiskkSvc.dsBelnoVelBoTableAdapters.pSBLBillingandArchiveMasterTableAdapter
        taBilling.Connection = FendarenCommon.GetConnection
        Dim dtaSBLBilling As New Global.RiskkSvc.dsBelnoVelBoTableAdapters.fn_GetSBLBillingAmtTrnTableAdapter
        Dim dtSBLBilling As New dsBelnoVelBo.fn_GetSBLBillingAmtTrnDataTable
        Dim dPreAcq As Double
        Dim DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim Tran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        dtaSBLBilling.Connection = FendarenCommon.GetConnection
        dtSBLBilling = dtaSBLBilling.GetSBLBillingData(v_dtBillDate, v_sStockcode, v_sCPCode)
        For i As Integer = 0 To dtSBLBilling.Rows.Count - 1
            DRTran = Tran.NewBoDORDAVIOPositionTrnRow
            DRTran = clstrx.InitTranDR(Tran)
            With DRTran
                .qEventTrxID = RiskkRunNo(g_CompanyID, "SBL")
                .qTrnCode = "ZB"
                .qProductType = "SBL"
                .Remarks = IIf(v_sRemarks = "", "Monthly Billing", v_sRemarks).ToString
                .MasterBuyID = dtSBLBilling(i).qMasterID
                .qFundCode = dtSBLBilling(i).qFundCode
                .TradeDate = v_dtBillDate
                .ValueDate = v_dtSettDate
                .PayDate = v_dtSettDate
                .MaturityDate = dtSBLBilling(i).MaturityDate
                .AccDate = v_dtBillDate
                .qAssetAccType = "600"
                .qCPCode = dtSBLBilling(i).qCPCode
                .WSYTM = dtSBLBilling(i).PurchaseYTM
                .SettCurrency = GetStockCurrency(dtSBLBilling(i).qStockCode)
                .qBankAccNo = dtSBLBilling(i).qBankAccNo
                .PaymentEntity = dtSBLBilling(i).PaymentEntity
                .qStockCode = dtSBLBilling(i).qStockCode
                .TranYTM = dtSBLBilling(i).PurchaseYTM
                .CummFV = dtSBLBilling(i).UnitFaceValue
                ' Expenses are the counterparty's qRank times the billing amount, rounded half
                ' away from zero. For example, a rank of 0.1 and a billing of 200 give expenses of
                ' 20, so SCNetProceed is 180 and TranPreAcq is -200.
                .TranExpenses = Math.Round(CDec(GetDesc("qRank", "aaDORDAVIOCounterPartySdf", "qCPCode", .qCPCode, "")) * dtSBLBilling(i).BillingAmt, 2, MidpointRounding.AwayFromZero)
                ' With the zero factor, dPreAcq is always 0, so TranAmortAccre is 0 and adds
                ' nothing to SCNetProceed.
                dPreAcq = Math.Round((dtSBLBilling(i).BillingAmt - .TranExpenses) * 0, 2, MidpointRounding.AwayFromZero)
                .CostFC = dtSBLBilling(i).CostFC
                .CostSC = dtSBLBilling(i).CostSC
                .TranAmortAccre = -CDec(dPreAcq)
                .SCNetProceed = CDec(Math.Round(dtSBLBilling(i).BillingAmt, 2, MidpointRounding.AwayFromZero)) - .TranExpenses + CDec(dPreAcq)
                .TranPreAcq = -Math.Round(dtSBLBilling(i).BillingAmt, 2, MidpointRounding.AwayFromZero)
                .qMasterID = dtSBLBilling(i).qMasterID
                .ExchgRateSF = 1
                ' ProcessDate gets the global default date, while KeyInDate gets the current
                ' system time.
                .ProcessDate = MdlGlobalVariable.g_dtDefaultDate
                .KeyInDate = G_dtSysNow()
                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                .qInvType = GetTranInvType(DRTran.qFundCode, DRTran.qStockCode, DRTran.qProductType, DRTran.AccDate, DRTran.qMasterID, False)
            End With
            clstrx.AddTran(Tran, DRTran, True, "", "")
        Next
        ' Commit, archive generation and flag updates share this scope, so if any of them throws,
        ' the posted billing rows are rolled back too.
        Using ts As New TransactionScope
            clstrx.CommitTran(Tran)
            taBilling.GenerateBillingandArciveMaster(CType(v_dtBillDate, Date?), v_sStockcode, v_sCPCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
            ' Flag 1 is used with %% as the master filter, covering the stock and counterparty as
            ' a whole rather than one master.
            UpdateTransMstBillingStatus(1, v_dtBillDate, v_sStockcode, v_sCPCode, "%%")
            ts.Complete()
        End Using
    End Sub
    ''' <summary>
    ''' Posts a single ZB billing row of v_dBillAmt for one master. Fund, dates, counterparty, bank
    ''' and rate come from the first master-data row for that date, stock, counterparty and master,
    ''' so at least one row must come back. No expenses are deducted: SCNetProceed equals the bill
    ''' amount and TranPreAcq its negative. No billing flags are updated here.
    ''' </summary>
    Public Sub AddSBLBillingTrn(ByVal v_sStockcode As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_sRemarks As String, ByVal v_dBillAmt As Double, ByVal v_sMasterID As String)
        Dim Tran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim daBillingData As New Global.RiskkSvc.dsBelnoVelBoTableAdapters.SBLMasterData
        daBillingData.Connection = FendarenCommon.GetConnection
        Dim dtSBLBilling As New dsBelnoVelBo.SBLMasterDataDataTable
        Dim clstrx As New ClassTransaction
        Dim dPreAcq As Double
        dtSBLBilling = daBillingData.GetSBLMasterData(v_dtAccDate, v_sStockcode, v_sCPCode, v_sMasterID)

        DRTran = clstrx.InitTranDR(Tran)
        With DRTran
            .qEventTrxID = RiskkRunNo(g_CompanyID, "SBL")
            .qTrnCode = "ZB"
            .qProductType = "SBL"
            .Remarks = IIf(v_sRemarks = "", "Monthly Billing", v_sRemarks).ToString
            .MasterBuyID = dtSBLBilling(0).qMasterID
            .qFundCode = dtSBLBilling(0).qFundCode
            .TradeDate = v_dtAccDate
            .ValueDate = v_dtSettDate
            .PayDate = v_dtSettDate
            .MaturityDate = dtSBLBilling(0).MaturityDate
            .AccDate = v_dtAccDate
            .qAssetAccType = "600"
            .qCPCode = dtSBLBilling(0).qCPCode
            .WSYTM = dtSBLBilling(0).PurchaseYTM
            .SettCurrency = GetStockCurrency(dtSBLBilling(0).qStockCode)
            .qBankAccNo = dtSBLBilling(0).qBankAccNo
            .PaymentEntity = dtSBLBilling(0).PaymentEntity
            .qStockCode = dtSBLBilling(0).qStockCode
            .TranYTM = dtSBLBilling(0).PurchaseYTM
            ' Face value comes from the master's UnitFaceValue, whereas SBLBillingEvent fills
            ' CummFV instead.
            .UnitFaceValue = dtSBLBilling(0).UnitFaceValue
            dPreAcq = Math.Round((v_dBillAmt) * 0, 2, MidpointRounding.AwayFromZero)
            .CostFC = 0
            .CostSC = 0
            .TranAmortAccre = -CDec(dPreAcq)
            .SCNetProceed = CDec(v_dBillAmt) + CDec(dPreAcq)
            .TranPreAcq = -CDec(v_dBillAmt)
            .qMasterID = dtSBLBilling(0).qMasterID
            .ExchgRateSF = 1
            .ProcessDate = MdlGlobalVariable.g_dtDefaultDate
            .KeyInDate = G_dtSysNow()
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .qInvType = GetTranInvType(DRTran.qFundCode, DRTran.qStockCode, DRTran.qProductType, DRTran.AccDate, DRTran.qMasterID, False)
        End With
        ' Add and commit share one scope, so a commit that throws leaves nothing from this row
        ' persisted.
        Using ts As New TransactionScope
            clstrx.AddTran(Tran, DRTran, True, "", "")
            clstrx.CommitTran(Tran)
            ts.Complete()
        End Using
    End Sub
    ''' <summary>
    ''' Sets billing flags around one accounting date. The daily-interest flag becomes v_iFlag on
    ''' v_dtAccDate and v_iFlag + 1 on the last billing date. The transaction billing flag becomes
    ''' v_iFlag + 1 for that last billing date. With v_iFlag 1 from SBLBillingEvent, rows on the
    ''' current bill date get 1 and rows on the previous billing date get 2.
    ''' </summary>
    Public Sub UpdateTransMstBillingStatus(ByVal v_iFlag As Integer, ByVal v_dtAccDate As Date, ByVal v_sStock As String, ByVal v_sCPCode As String, ByVal v_sMstID As String)
        Dim dtaSBLLatestBillInt As New Global.RiskkSvc.dsBelnoVelBoTableAdapters.BoSblDailyIntTrnUpdateProcessFlagTableAdapter
        Dim DtfnGetLstMthEndSBLBilling As New dsBelnoVelBo.fn_GetLstMthEndSBLBillingDataTable
        Dim dtafnGetLstMthEndSBLBilling As New Global.RiskkSvc.dsBelnoVelBoTableAdapters.fn_GetLstMthEndSBLBilling
        dtafnGetLstMthEndSBLBilling.Connection = FendarenCommon.GetConnection
        Dim dtLstBil As Date
        ' The last billing date is read before any update runs; Item(0) requires the function to
        ' return at least one row.
        dtLstBil = dtafnGetLstMthEndSBLBilling.GetLstBillingDate(v_dtAccDate, v_sMstID, v_sStock).Item(0).LstBillDate
        dtaSBLLatestBillInt.Connection = FendarenCommon.GetConnection

        Dim dtaBoDORDAVIOPositionTrn As New Global.RiskkSvc.dsBelnoVelBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        dtaBoDORDAVIOPositionTrn.Connection = FendarenCommon.GetConnection
        dtaSBLLatestBillInt.UpdateBoSblDailyIntTrnProcessFlag(v_iFlag, v_dtAccDate, v_sStock, v_sCPCode)
        dtaSBLLatestBillInt.UpdateBoSblDailyIntTrnProcessFlag(v_iFlag + 1, dtLstBil, v_sStock, v_sCPCode)
        dtaBoDORDAVIOPositionTrn.UpdateSBLBillingTransFlag(v_iFlag + 1, v_sStock, v_sCPCode, dtLstBil)
    End Sub
End Class

End Namespace
