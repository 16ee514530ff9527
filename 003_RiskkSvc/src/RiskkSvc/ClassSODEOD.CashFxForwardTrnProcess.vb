' Moves front-office cash, spot FX and forward transactions for one cycle into the processing
' modules of ClassCash, ClassFX and ClassFWD. Each function first loads its candidate rows. For
' each row it then re-reads the row by ID, checks it with bCheckErrFundStock, and for some
' products compares its date with the business date from GetBoBizDate. It then calls the module
' and writes back an Uploaded status of "T" or "X" with an error text. Outcomes are added to the
' caller's ByRef counters and message string, and every row left at "X" gets its own process-log
' entry. Up to four summary log rows follow each pass.
Imports System.Math
Imports System.Transactions
Imports RiskkSvc.FendarenCommon
Imports RiskkSvc.AppConst
Imports System.ServiceModel
Imports Renci.SshNet
Imports Renci.SshNet.Sftp
Imports ValmeLor.Elements
Imports DevExpress.Spreadsheet
Imports DevExpress.Office
Imports DevExpress.Compatibility.System.Drawing

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Processes cash deals in two passes: position rows first, with no date check, then propose
    ''' rows, whose ValueDate must equal the cycle's business date. The counters are added to and
    ''' never reset here, so the caller must zero them to get totals for this call alone. The
    ''' Boolean result is True whenever the method reaches its end, because row failures are
    ''' reported only through the counters and r_sMsg.
    ''' </summary>
    Private Function CSHTrnProcess(ByVal v_iCycle As Integer, _
                                   ByRef r_iPend As Integer, _
                                   ByRef r_iDone As Integer, _
                                   ByRef r_iFailed As Integer, _
                                   ByRef r_sMsg As String) As Boolean

        ' Business date for the cycle. Propose deals whose ValueDate differs from it are held as
        ' pending instead of processed.
        Dim dt As Date = GetBoBizDate(v_iCycle, 0)
        Dim _bS As Boolean = False

        Dim dt_Pb As New DsProCshFo.FoCshPositionTrnDataTable
        Dim dt_Po As New DsProCshFo.FoCshProposeTrnDataTable
        Dim ta_Po As New Global.RiskkSvc.DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter
        Dim ta_Pb As New Global.RiskkSvc.DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        Dim iRount As Integer = CInt(GetSetting(g_CompanyID, "RoundOption"))
        Dim iRoundDec As Integer = GetSetting(g_CompanyID, "RoundDecPoint")

        Dim _sMsg As String

        Dim ts_Cash As New ClassCash

        ' Each adapter gets its own connection from GetConnection, and the adapters created per
        ' row below do the same.
        ta_Pb.Connection = GetConnection()
        ta_Po.Connection = GetConnection()

        ' Both loads take the same filter string, cycle and company. Only the propose query also
        ' takes the business date.
        dt_Pb = ta_Pb.GetDataByUploadedNStockCycle("F|X", v_iCycle, g_CompanyID)
        dt_Po = ta_Po.GetDataByUploadedNStockCycle("F|X", v_iCycle, g_CompanyID, dt)

        ' One timestamp serves every row of the position pass, for KeyInDate and log rows alike.
        ' It is taken again before the propose pass and once more before the summaries.
        Dim _dtNow As Date = G_dtSysNow()

        For Each _dr As DsProCshFo.FoCshPositionTrnRow In dt_Pb

            Dim dt_Ap As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim dr_Ap As dsClSecurity.BoDORDAVIOProcessLogRow

            Dim dt_Cpb As New DsProCshFo.FoCshPositionTrnDataTable
            Dim ta_ap As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
            Dim ta_CPb As New Global.RiskkSvc.DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter

            ta_ap.Connection = GetConnection()
            ta_CPb.Connection = GetConnection()

            ' The row is fetched again by ID into its own table, so its status changes go through
            ' ta_CPb and are saved one row at a time while dt_Pb is never written. Item(0)
            ' requires that this lookup finds the row.
            dt_Cpb = ta_CPb.GetDataByCshTrnID(_dr.qCshTrnID)

            ' When this returns False, the Else branch marks the row failed with a fixed message
            ' and the cash module is not called.
            If bCheckErrFundStock(_dr.qStockCode, _dr.qFundCode, False) = True Then
                Try

                    Dim sh_ReturnError As String = ""

                    ' A zero face value counts as done without calling ExecuteCshModule. The row
                    ' is still marked "T", counted in r_iDone and reported as OK.
                    If _dr.FaceValue = 0 Then
                        dt_Cpb.Item(0).Uploaded = "T"
                        r_iDone = r_iDone + 1
                        _sMsg = _dr.qCshTrnID & " - OK"
                    Else

                        Dim dblExchgRate As Double

                        ' With bOverwriteExchgRate set, the rate is fetched fresh for the trade
                        ' date. The lookup uses the fund's and stock's currencies, found through
                        ' GetDesc, and the fund's FX source. Otherwise the rate stored on the row
                        ' is used. Propose deals below always use the stored rate.
                        If bOverwriteExchgRate = True Then
                            dblExchgRate = GetExchgRate(_dr.TradeDate, GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", _
                                               _dr.qFundCode, ""), GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", _
                                               _dr.qStockCode, ""), 1, "T", 2, _sMsg, _sMsg, GetFundFxSource(_dr.qFundCode))
                        Else
                            dblExchgRate = _dr.ExchgRateSF
                        End If

                        ' Position deals pass TradeDate in the first and fourth date slots,
                        ' ValueDate in the second, and the row's SettleGroup. Cost and FaceValue
                        ' each appear in more than one position. Any exception thrown here lands
                        ' in the Catch, which marks only this row failed so the loop carries on.
                        ts_Cash.ExecuteCshModule(True, _
                                _dr.qCshTrnID, _
                                _dr.qTrnCode, _
                                _dr.qFundCode, _
                                _dr.qStockCode, _
                                _dr.TradeDate, _
                                _dr.ValueDate, _
                                _dr.PayDate, _
                                _dr.MaturityDate, _
                                _dr.TradeDate, _
                                _dr.qCPCode, _
                                _dr.SettCurrency, _
                                dblExchgRate, _
                                _dr.Rate, _
                                _dr.FaceValue, _
                                _dr.Cost, _
                                _dr.Cost, _
                                _dr.FaceValue, _
                                _dr.FaceValue, _
                                _dr.CustodianCode, _
                                _dr.DealerKeyInDate, _
                                _dr.DealerKeyInBy, _
                                _dr.SettleGroup, _
                                _dr.SourceBankAccNo, _
                                0, _
                                _dr.Remarks, _
                                False, 0, _
                                _dr.RolloverFlag, _
                                False, _
                                False, _
                                _dr.FoCshAccruedValuation, _
                                sh_ReturnError, Nothing, 0, "")

                        ' Status "T" is set only after ExecuteCshModule has returned without
                        ' throwing.
                        dt_Cpb.Item(0).Uploaded = "T"

                        r_iDone = r_iDone + 1
                        _sMsg = _dr.qCshTrnID & " - " & "OK"

                    End If

                Catch ex As Exception
                    ' The exception text becomes the row's ErrDesc. The same text is copied into
                    ' _sMsg for the log row and r_sMsg.
                    dt_Cpb.Item(0).ErrDesc = ex.Message
                    dt_Cpb.Item(0).Uploaded = "X"

                    r_iFailed = r_iFailed + 1

                    _sMsg = _dr.qCshTrnID & " - " & dt_Cpb.Item(0).ErrDesc

                End Try
            Else
                dt_Cpb.Item(0).Uploaded = "X"
                dt_Cpb.Item(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed = r_iFailed + 1
                _sMsg = _dr.qCshTrnID & " - " & dt_Cpb.Item(0).ErrDesc

            End If

            ' Audit fields are stamped on every row whatever its outcome. The user is the calling
            ' client's identity from the WCF ServiceSecurityContext.
            dt_Cpb.Item(0).KeyInDate = _dtNow
            dt_Cpb.Item(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            ' Only rows left at "X" get a log row. That covers failures and, in the propose pass,
            ' rows held for their date. Successful rows appear only in r_sMsg and the summary
            ' counts. The log Type is Information even for failures.
            If dt_Cpb.Item(0).Uploaded = "X" Then
                dr_Ap = dt_Ap.NewBoDORDAVIOProcessLogRow
                dr_Ap.ProcessDate = _dtNow
                dr_Ap.Source = "UCRPTRANPROCESS"
                dr_Ap.Type = e_LogType.Information
                dr_Ap.Description = _sMsg
                dr_Ap.ProcessID = "ExecuteCshProcess"
                dr_Ap.ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                dt_Ap.Rows.Add(dr_Ap)
            End If

            ' Saving inside the loop stores this row's status before the next row runs. An
            ' exception from Update itself is not caught and ends the method, but rows already
            ' saved keep their status.
            ta_CPb.Update(dt_Cpb)

            If dt_Ap.Rows.Count > 0 Then
                ta_ap.Update(dt_Ap)
            End If


            _dr = Nothing

            ' Every message ends with CRLF, because _sMsg is always set by this point. For
            ' example, two good rows give "C1 - OK" & vbCrLf & "C2 - OK" & vbCrLf.
            r_sMsg = r_sMsg & _sMsg
            If r_sMsg.Length > 0 Then r_sMsg = r_sMsg & vbCrLf

        Next

        _dtNow = G_dtSysNow()

        ' The propose pass mirrors the position pass, with an added date check and "(Propose
        ' Deal)" tagged onto its success and exception messages.
        For Each _dr As DsProCshFo.FoCshProposeTrnRow In dt_Po

            Dim dt_Ap As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim dr_Ap As dsClSecurity.BoDORDAVIOProcessLogRow

            Dim dt_Cpo As New DsProCshFo.FoCshProposeTrnDataTable
            Dim ta_ap As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
            Dim ta_CPo As New Global.RiskkSvc.DsProCshFoTableAdapters.FoCshProposeTrnTableAdapter

            ta_ap.Connection = GetConnection()
            ta_CPo.Connection = GetConnection()

            dt_Cpo = ta_CPo.GetDataByCshTrnID(_dr.qCshTrnID)
            If bCheckErrFundStock(_dr.qStockCode, _dr.qFundCode, False) = True Then
                ' Held rows are counted in r_iPend, not r_iFailed, but are still marked "X" and
                ' logged. With a business date of the 10th, a ValueDate of the 9th gives "Back
                ' Dated transaction (...)" and a ValueDate of the 11th gives "Future transaction
                ' date (...)". The module is not called for either.
                If _dr.ValueDate <> dt Then
                    If _dr.ValueDate < dt Then
                        dt_Cpo.Item(0).ErrDesc = "Back Dated transaction (" & _dr.ValueDate & ")"
                    End If

                    If _dr.ValueDate > dt Then
                        dt_Cpo.Item(0).ErrDesc = "Future transaction date (" & _dr.ValueDate & ")"
                    End If
                    dt_Cpo.Item(0).Uploaded = "X"
                    r_iPend = r_iPend + 1
                    _sMsg = _dr.qCshTrnID & " - " & dt_Cpo.Item(0).ErrDesc
                Else
                    Try

                        Dim sh_ReturnError As String = ""

                        If _dr.FaceValue = 0 Then
                            dt_Cpo.Item(0).Uploaded = "T"

                            r_iDone = r_iDone + 1
                            _sMsg = _dr.qCshTrnID & " - " & "OK (Propose Deal)"
                        Else

                            ' Propose deals pass ValueDate where position deals pass TradeDate.
                            ' They also pass the row's stored ExchgRateSF and an empty string
                            ' where position deals pass SettleGroup. Their accrued valuation comes
                            ' from FoCshProposeAccruedValuation.
                            ts_Cash.ExecuteCshModule(True, _
                                    _dr.qCshTrnID, _
                                    _dr.qTrnCode, _
                                    _dr.qFundCode, _
                                    _dr.qStockCode, _
                                    _dr.ValueDate, _
                                    _dr.ValueDate, _
                                    _dr.PayDate, _
                                    _dr.MaturityDate, _
                                    _dr.ValueDate, _
                                    _dr.qCPCode, _
                                    _dr.SettCurrency, _
                                    _dr.ExchgRateSF, _
                                    _dr.Rate, _
                                    _dr.FaceValue, _
                                    _dr.Cost, _
                                    _dr.Cost, _
                                    _dr.FaceValue, _
                                    _dr.FaceValue, _
                                    _dr.CustodianCode, _
                                    _dr.DealerKeyInDate, _
                                    _dr.DealerKeyInBy, "", _
                                    _dr.SourceBankAccNo, _
                                    0, _
                                    _dr.Remarks, _
                                    False, 0, _
                                    _dr.RolloverFlag, _
                                    False, _
                                    False, _
                                    _dr.FoCshProposeAccruedValuation, _
                                    sh_ReturnError, Nothing, 0, "")

                            dt_Cpo.Item(0).Uploaded = "T"

                            r_iDone = r_iDone + 1
                            _sMsg = _dr.qCshTrnID & " - " & "OK (Propose Deal)"

                        End If
                    Catch ex As Exception
                        dt_Cpo.Item(0).ErrDesc = ex.Message
                        dt_Cpo.Item(0).Uploaded = "X"

                        r_iFailed = r_iFailed + 1

                        _sMsg = _dr.qCshTrnID & " - (Propose Deal) " & dt_Cpo.Item(0).ErrDesc

                    End Try
                End If
            Else
                ' A propose row that fails the fund/stock check counts as failed, not pending,
                ' even when its date would also have held it.
                dt_Cpo.Item(0).Uploaded = "X"
                dt_Cpo.Item(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed = r_iFailed + 1
                _sMsg = _dr.qCshTrnID & " - " & dt_Cpo.Item(0).ErrDesc

            End If


            dt_Cpo.Item(0).KeyInDate = _dtNow
            dt_Cpo.Item(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            If dt_Cpo.Item(0).Uploaded = "X" Then
                dr_Ap = dt_Ap.NewBoDORDAVIOProcessLogRow
                dr_Ap.ProcessDate = _dtNow
                dr_Ap.Source = "UCRPTRANPROCESS"
                dr_Ap.Type = e_LogType.Information
                dr_Ap.Description = _sMsg
                dr_Ap.ProcessID = "ExecuteCshProcess"
                dr_Ap.ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                dt_Ap.Rows.Add(dr_Ap)
            End If

            ta_CPo.Update(dt_Cpo)

            If dt_Ap.Rows.Count > 0 Then
                ta_ap.Update(dt_Ap)
            End If


            _dr = Nothing

            r_sMsg = r_sMsg & _sMsg
            If r_sMsg.Length > 0 Then r_sMsg = r_sMsg & vbCrLf

        Next

        ' Summary rows get a timestamp taken after both passes have finished.
        _dtNow = G_dtSysNow()

        Dim dt_Ap0 As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim ta_ap0 As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter

        ta_ap0.Connection = GetConnection()

        ' Builds four summary rows (failed, pending, done, total) and keeps only those whose count
        ' is above zero. For example, done 3, failed 1 and pending 0 from 4 loaded rows writes
        ' three rows and skips Require Approval. Because the counters are ByRef, any amounts the
        ' caller passed in are included.
        For j As Integer = 1 To 4

            Dim dr_Ap0 As dsClSecurity.BoDORDAVIOProcessLogRow = dt_Ap0.NewBoDORDAVIOProcessLogRow
            Dim bWrite As Boolean = False

            With dr_Ap0
                .ProcessDate = _dtNow
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteCshProcess"
                .ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                Select Case j
                    Case 1
                        .Description = "Fail Record       - " & r_iFailed

                        If r_iFailed > 0 Then bWrite = True


                    Case 2
                        .Description = "Require Approval       - " & r_iPend

                        If r_iPend > 0 Then bWrite = True


                    Case 3
                        .Description = "Successful Record       - " & r_iDone

                        If r_iDone > 0 Then bWrite = True


                    Case 4
                        ' Counts position and propose deals. With counters starting at zero it
                        ' equals done + failed + pending.
                        .Description = "Cash Front Office Total       - " & (dt_Pb.Rows.Count + dt_Po.Rows.Count)

                        If dt_Pb.Rows.Count + dt_Po.Rows.Count > 0 Then bWrite = True

                End Select

            End With

            ' Rows that are created but not added are simply discarded, so a pass over zero rows
            ' writes no summary at all.
            If bWrite = True Then dt_Ap0.Rows.Add(dr_Ap0)

        Next

        ' All kept summaries are saved in one Update, which runs only if at least one row was
        ' kept.
        If dt_Ap0.Rows.Count > 0 Then ta_ap0.Update(dt_Ap0)

        _bS = True

        Return _bS

    End Function

    ''' <summary>
    ''' Processes spot FX order rows selected by cycle, company and v_sProductType, sending each one
    ''' to ClassFX.ExecuteFRXEvt. There is no business-date check, so each row ends as either done
    ''' or failed. r_iPend is never incremented here, so its summary row is written only if the
    ''' caller passed a nonzero value. Logging uses ProcessID "ExecuteFrxProcess" and otherwise
    ''' follows CSHTrnProcess.
    ''' </summary>
    Private Function FRXTrnProcess(ByVal v_iCycle As Integer, _
                                   ByVal v_sProductType As String, _
                                   ByRef r_iPend As Integer, _
                                   ByRef r_iDone As Integer, _
                                   ByRef r_iFailed As Integer, _
                                   ByRef r_sMsg As String) As Boolean

        Dim _bS As Boolean = False
        Dim dt = GetBoBizDate(v_iCycle, 0)

        Dim _dt As New DsProDevFo.FoCurOrderTrnDataTable
        Dim ta_OrderTrn As New Global.RiskkSvc.DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        Dim _sMsg As String

        ta_OrderTrn.Connection = GetConnection()

        Dim ts_FX As New ClassFX

        ' The product type narrows the shared order table to the FX rows this function handles.
        ' FWDTrnProcess reads the same table with its own product type.
        _dt = ta_OrderTrn.GetDataByUploadedNCloseCycle("F|X", v_iCycle, g_CompanyID, v_sProductType)

        Dim _dtNow As Date = G_dtSysNow()

        For Each _dr As DsProDevFo.FoCurOrderTrnRow In _dt
            Dim dt_Ap As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim dr_Ap As dsClSecurity.BoDORDAVIOProcessLogRow

            Dim dt_Cp As New DsProDevFo.FoCurOrderTrnDataTable
            Dim ta_ap As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
            Dim ta_Cp As New Global.RiskkSvc.DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter

            ta_ap.Connection = GetConnection()
            ta_Cp.Connection = GetConnection()

            ' The row is re-read by qCurTrnID so that only this row is updated through ta_Cp. The
            ' rows loaded into _dt are never saved.
            dt_Cp = ta_Cp.GetDataByCurTrnID(_dr.qCurTrnID)
            If bCheckErrFundStock(_dr.qStockCode, _dr.qFundCode, False) = True Then
                Try
                    ' Every row that passes the fund/stock check goes through ExecuteFRXEvt
                    ' whatever its amounts, with no zero-amount shortcut as in the cash pass. Any
                    ' exception becomes the row's ErrDesc with status "X".
                    ts_FX.ExecuteFRXEvt( _
                    _dr.qCurTrnID, _
                    _dr.qGroupID, _
                    _dr.qTrnCode, _
                    _dr.qFundCode, _
                    _dr.TradeDate, _
                    _dr.SettleDate, _
                    _dr.CurrencyPair, _
                    _dr.BuyCur, _
                    _dr.SellCur, _
                    _dr.SettledCurr, _
                    _dr.qCPCode, _
                    _dr.BuyRetailAmt, _
                    _dr.SellRetailAmt, _
                    _dr.ExchgRateWS, _
                    _dr.ExchgRateRetail, _
                    _dr.Remarks, _
                    _dr.qStockCode, _
                    _dr.WSProfit, _
                    False, 0, "", False, "")
                    dt_Cp.Item(0).Uploaded = "T"

                    r_iDone = r_iDone + 1
                    _sMsg = _dr.qCurTrnID & " - " & "OK"

                Catch ex As Exception
                    dt_Cp.Item(0).ErrDesc = ex.Message
                    dt_Cp.Item(0).Uploaded = "X"

                    r_iFailed = r_iFailed + 1

                    _sMsg = _dr.qCurTrnID & " - " & dt_Cp.Item(0).ErrDesc

                End Try
            Else
                dt_Cp.Item(0).Uploaded = "X"
                dt_Cp.Item(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed = r_iFailed + 1
                _sMsg = _dr.qCurTrnID & " - " & dt_Cp.Item(0).ErrDesc

            End If


            dt_Cp.Item(0).KeyInDate = _dtNow
            dt_Cp.Item(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            If dt_Cp.Item(0).Uploaded = "X" Then
                dr_Ap = dt_Ap.NewBoDORDAVIOProcessLogRow
                dr_Ap.ProcessDate = _dtNow
                dr_Ap.Source = "UCRPTRANPROCESS"
                dr_Ap.Type = e_LogType.Information
                dr_Ap.Description = _sMsg
                dr_Ap.ProcessID = "ExecuteFrxProcess"
                dr_Ap.ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                dt_Ap.Rows.Add(dr_Ap)
            End If

            ' The status row and its log row are saved through separate adapters, status first, so
            ' a failed log write leaves the status already stored.
            ta_Cp.Update(dt_Cp)

            If dt_Ap.Rows.Count > 0 Then
                ta_ap.Update(dt_Ap)
            End If


            _dr = Nothing

            r_sMsg = r_sMsg & _sMsg
            If r_sMsg.Length > 0 Then r_sMsg = r_sMsg & vbCrLf

        Next

        _dtNow = G_dtSysNow()

        Dim dt_Ap0 As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim ta_ap0 As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter

        ta_ap0.Connection = GetConnection()

        For j As Integer = 1 To 4

            Dim dr_Ap0 As dsClSecurity.BoDORDAVIOProcessLogRow = dt_Ap0.NewBoDORDAVIOProcessLogRow
            Dim bWrite As Boolean = False

            With dr_Ap0
                .ProcessDate = _dtNow
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteFrxProcess"
                .ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                Select Case j
                    Case 1
                        .Description = "Fail Record       - " & r_iFailed

                        If r_iFailed > 0 Then bWrite = True

                    Case 2
                        .Description = "Require Approval       - " & r_iPend

                        If r_iPend > 0 Then bWrite = True

                    Case 3
                        .Description = "Successful Record       - " & r_iDone

                        If r_iDone > 0 Then bWrite = True

                    Case 4
                        ' The total is the number of rows loaded. When the counters start at zero
                        ' it equals done plus failed.
                        .Description = "FRX Front Office Total       - " & _dt.Rows.Count

                        If _dt.Rows.Count > 0 Then bWrite = True

                End Select

            End With

            If bWrite = True Then dt_Ap0.Rows.Add(dr_Ap0)

        Next

        If dt_Ap0.Rows.Count > 0 Then ta_ap0.Update(dt_Ap0)

        _bS = True

        Return _bS
    End Function

    ''' <summary>
    ''' Processes forward order rows for the cycle and product type through
    ''' ClassFWD.ExecuteFWDModule. Unlike the FX path, each row's TradeDate must equal the business
    ''' date. Otherwise the row is held as pending with a back-dated or future-date message.
    ''' Counters, messages, per-row saving, logging and summaries follow the same scheme as the
    ''' other two functions, under ProcessID "ExecuteFWDProcess".
    ''' </summary>
    Private Function FWDTrnProcess(ByVal v_iCycle As Integer, _
                                   ByVal v_sProductType As String, _
                                   ByRef r_iPend As Integer, _
                                   ByRef r_iDone As Integer, _
                                   ByRef r_iFailed As Integer, _
                                   ByRef r_sMsg As String) As Boolean

        Dim dt As Date = GetBoBizDate(v_iCycle, 0)
        Dim _bS As Boolean = False

        Dim _dt As New DsProDevFo.FoCurOrderTrnDataTable
        Dim ta_OrderTrn As New Global.RiskkSvc.DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter
        Dim _sMsg As String

        ta_OrderTrn.Connection = GetConnection()

        Dim ts_FWD As New ClassFWD

        Dim ts_Capital As New ClassCapital

        _dt = ta_OrderTrn.GetDataByUploadedNCloseCycle("F|X", v_iCycle, g_CompanyID, v_sProductType)

        Dim _dtNow As Date = G_dtSysNow()

        For Each _dr As DsProDevFo.FoCurOrderTrnRow In _dt
            Dim _dtP As New DsProDevFo.FoCurOrderTrnDataTable
            Dim ta_P As New Global.RiskkSvc.DsProDevFoTableAdapters.FoCurOrderTrnTableAdapter

            ta_P.Connection = GetConnection()

            ' This re-read copy is the one whose status is saved. The checks and the module call
            ' read their values from _dr.
            _dtP = ta_P.GetDataByCurTrnID(_dr.qCurTrnID)

            Dim dt_Ap As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim dr_Ap As dsClSecurity.BoDORDAVIOProcessLogRow

            Dim ta_ap As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter

            ta_ap.Connection = GetConnection()

            Dim sErrMsg As String = ""



            If bCheckErrFundStock(_dr.qStockCode, _dr.qFundCode, False) = True Then

                ' For example, with a business date of the 10th and a TradeDate of the 12th, the
                ' row gets "Future transaction date (...)", status "X" and one more in r_iPend.
                ' The module is not called.
                If _dr.TradeDate <> dt Then

                    If _dr.TradeDate < dt Then
                        _dtP.Item(0).ErrDesc = "Back Dated transaction (" & _dr.TradeDate & ")"
                    End If

                    If _dr.TradeDate > dt Then
                        _dtP.Item(0).ErrDesc = "Future transaction date (" & _dr.TradeDate & ")"
                    End If

                    _dtP.Item(0).Uploaded = "X"

                    r_iPend = r_iPend + 1
                    _sMsg = _dr.qCurTrnID & " - " & _dtP.Item(0).ErrDesc

                Else


                    Try

                        ' TradeDate fills four date slots and DEV_MaturityDate fills two. The row
                        ' is marked failed only if this call throws.
                        ts_FWD.ExecuteFWDModule(_dr.qCurTrnID, _
                                                   _dr.qCurTrnCloseID, _
                                                   _dr.qTrnCode, _
                                                   _dr.qFundCode, _
                                                   _dr.TradeDate, _
                                                   _dr.TradeDate, _
                                                   _dr.SettleDate, _
                                                   _dr.DEV_MaturityDate, _
                                                   _dr.TradeDate, _
                                                   _dr.DEV_MaturityDate, _
                                                   _dr.DEV_FaceValue, _
                                                   _dr.BuyRetailAmt, _
                                                   _dr.qCPCode, 0, _
                                                   _dr.DEV_ForwardPointClient, _
                                                   _dr.DEV_ForwardPointBank, _
                                                   _dr.RefPriceWS, _
                                                   _dr.RefPriceRetail, _
                                                   _dr.BuyWSAmt, _
                                                   _dr.WSProfit, _
                                                   _dr.ExchgRateWS, _
                                                   _dr.SettledCurr, _
                                                   _dr.qStockCode, _
                                                   "", _
                                                   _dr.Remarks, _
                                                   _dr.DealerKeyInDate, _
                                                   _dr.DealerKeyInBy, _
                                                   _dr.qGroupID, _
                                                   False, _
                                                   False, _
                                                   sErrMsg, _
                                                   _dr.vaHedgeTagKey, _
                                                   "", _
                                                   _dr.ValCode, _
                                                   _dr.ReferenceNo, _
                                                   _dr.TradeDate, _
                                                   "", _
                                                   _dr.CloseRefPrice)
                        _dtP.Item(0).Uploaded = "T"

                        r_iDone = r_iDone + 1
                        _sMsg = _dr.qCurTrnID & " - " & "OK"

                    Catch ex As Exception
                        _dtP.Item(0).ErrDesc = ex.Message
                        _dtP.Item(0).Uploaded = "X"

                        r_iFailed = r_iFailed + 1

                        _sMsg = _dr.qCurTrnID & " - " & _dtP.Item(0).ErrDesc

                    End Try

                End If

            Else

                ' Rows with an earlier fund/stock error are failed before the date check, so they
                ' never count as pending.
                _dtP.Item(0).Uploaded = "X"
                _dtP.Item(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed = r_iFailed + 1
                _sMsg = _dr.qCurTrnID & " - " & _dtP.Item(0).ErrDesc

            End If

            _dtP.Item(0).KeyInDate = _dtNow
            _dtP.Item(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            If _dtP.Item(0).Uploaded = "X" Then
                dr_Ap = dt_Ap.NewBoDORDAVIOProcessLogRow
                dr_Ap.ProcessDate = _dtNow
                dr_Ap.Source = "UCRPTRANPROCESS"
                dr_Ap.Type = e_LogType.Information
                dr_Ap.Description = _sMsg
                dr_Ap.ProcessID = "ExecuteFWDProcess"
                dr_Ap.ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                dt_Ap.Rows.Add(dr_Ap)
            End If

            ' Written back straight away, as in the other passes, so the row's status is stored
            ' before the next row runs.
            ta_P.Update(_dtP)

            If dt_Ap.Rows.Count > 0 Then
                ta_ap.Update(dt_Ap)
            End If

            _dr = Nothing

            r_sMsg = r_sMsg & _sMsg
            If r_sMsg.Length > 0 Then r_sMsg = r_sMsg & vbCrLf

        Next

        _dtNow = G_dtSysNow()

        Dim dt_Ap0 As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim ta_ap0 As New Global.RiskkSvc.dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter

        ta_ap0.Connection = GetConnection()

        For j As Integer = 1 To 4

            Dim dr_Ap0 As dsClSecurity.BoDORDAVIOProcessLogRow = dt_Ap0.NewBoDORDAVIOProcessLogRow
            Dim bWrite As Boolean = False

            With dr_Ap0
                .ProcessDate = _dtNow
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteFWDProcess"
                .ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                Select Case j
                    Case 1
                        .Description = "Fail Record       - " & r_iFailed

                        If r_iFailed > 0 Then bWrite = True

                    Case 2
                        .Description = "Require Approval       - " & r_iPend

                        If r_iPend > 0 Then bWrite = True

                    Case 3
                        .Description = "Successful Record       - " & r_iDone

                        If r_iDone > 0 Then bWrite = True

                    Case 4
                        ' Rows held for their date are part of this total too, alongside done and
                        ' failed ones.
                        .Description = "FWD Front Office Total       - " & _dt.Rows.Count

                        If _dt.Rows.Count > 0 Then bWrite = True

                End Select

            End With

            If bWrite = True Then dt_Ap0.Rows.Add(dr_Ap0)

        Next
        If dt_Ap0.Rows.Count > 0 Then ta_ap0.Update(dt_Ap0)


        _bS = True

        Return _bS

    End Function

End Class
End Namespace
