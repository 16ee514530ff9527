' Posts uploaded UTF position transactions as equity trades, rolls positions forward by product
' type inside one transaction, counts stale and unmatched prices, and bulk-loads price and
' exchange-rate CSV files. Each step takes its business date from GetBoBizDate for the cycle,
' reads and writes through typed table adapters on connections from GetConnection, and reports
' back through ByRef message strings. The two import functions follow the same sequence: build a
' dated file name, parse the CSV into an empty staging table, bulk copy it with BcpIntoDBTable,
' then call a stored-procedure adapter with the date and the calling user. UTFTrnProcess saves
' each row's status as it goes, logs each row marked "X", and then writes a summary of counts to
' the process log table.
Imports System.Transactions
Imports System.IO

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Walks the UTF rows for the cycle's business date and, for each one, either posts it through
    ''' ClassEquity.ExecuteEqtTran and marks it "T" or marks it "X" with an error. The row is
    ''' counted in r_iDone, r_iPend or r_iFailed, and one line is added to r_sMsg for each row.
    ''' </summary>
    Private Function UTFTrnProcess(ByVal v_iCycle As Integer,
                                   ByRef r_iPend As Integer,
                                   ByRef r_iDone As Integer,
                                   ByRef r_iFailed As Integer,
                                   ByRef r_sMsg As String) _
        As Boolean

        ' Business date for the cycle. Only rows whose ValueDate equals it are posted; earlier or
        ' later rows are set aside as pending.
        Dim dtStartdate As Date = GetBoBizDate(v_iCycle, 0)

        Dim tbUTFTran As New dsProUTFFo.FoUTFPositionTrnDataTable
        Dim tadapUTFTran As New dsProUTFFoTableAdapters.FoUTFPositionTrnTableAdapter
        tadapUTFTran.Connection = GetConnection()

        ' Rounding settings are read once and passed to every ExecuteEqtTran call. CInt throws if
        ' either setting is not numeric, and that happens before any row is touched.
        Dim iOptionRound As Integer = CInt(FendarenUtility.GetSetting(g_CompanyID, "RoundOption"))
        Dim iDecimalPoint As Integer = CInt(FendarenUtility.GetSetting(g_CompanyID, "RoundDecPoint"))
        Dim sReturnMsg As String

        Dim sLog As String = ""

        Dim cls_eqt As New ClassEquity
        Dim dUnitCost, dNetProceed, dTranUnit As Double

        ' Declared outside the loop, so it holds whatever source was last looked up. It is read
        ' only right after being reassigned in the zero-price branch.
        Dim bSource As Integer = 1
        Dim dExchgRateSF As Double = 0

        ' The outer table is only read. All status changes go through a separate single-row table,
        ' so the collection being looped over is never modified.
        tbUTFTran = tadapUTFTran.GetDataByUploadedNCloseCycle("X|F", v_iCycle, g_CompanyID, dtStartdate)
        ' One timestamp serves as KeyInDate for every row and as ProcessDate for every per-row log
        ' entry in this run.
        Dim dtSysNow As Date = G_dtSysNow()

        For iRow As Integer = 0 To tbUTFTran.Rows.Count - 1
            Dim rUTFTran As dsProUTFFo.FoUTFPositionTrnRow = tbUTFTran(iRow)

            Dim tbUTFSingle As New dsProUTFFo.FoUTFPositionTrnDataTable
            Dim tadapUTFSingle As New dsProUTFFoTableAdapters.FoUTFPositionTrnTableAdapter
            tadapUTFSingle.Connection = GetConnection()
            ' Reloads this transaction by ID so its status can be saved on its own. Every branch
            ' below writes to Item(0), which throws if the lookup returns no row.
            tbUTFSingle = tadapUTFSingle.GetDataByUTFTrnID(rUTFTran.qUTFTrnID)

            ' A fresh log table is created for each row, so the Update further down writes only
            ' this row's entry.
            Dim tbBoDORDAVIOProcessLog As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim tadapBoDORDAVIOProcessLog As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
            tadapBoDORDAVIOProcessLog.Connection = GetConnection()

            ' The row goes on to processing only when bCheckErrFundStock returns True. Otherwise
            ' the row is marked failed in the Else branch at the bottom.
            If bCheckErrFundStock(rUTFTran.qStockCode, rUTFTran.qFundCode, False) = True Then
                ' A date mismatch is counted as pending in r_iPend, not as failed, but the row is
                ' still marked "X" and therefore gets a log entry.
                If rUTFTran.ValueDate <> dtStartdate Then  'Back/Future Dated Trans, do not process
                    If rUTFTran.ValueDate < dtStartdate Then '2799
                        tbUTFSingle.Item(0).ErrDesc = "Back Dated transaction (" & CStr(rUTFTran.ValueDate) & ")"
                    End If
                    If rUTFTran.ValueDate > dtStartdate Then '2799
                        tbUTFSingle.Item(0).ErrDesc = "Future transaction date (" & CStr(rUTFTran.ValueDate) & ")"
                    End If
                    tbUTFSingle.Item(0).Uploaded = "X"
                    r_iPend += 1
                    sReturnMsg = rUTFTran.qUTFTrnID & " - " & tbUTFSingle.Item(0).ErrDesc
                Else
                    Try
                        sLog = FendarenUtility.GetDesc("qCpCode", "aaDORDAVIOFundSdf", "qFundCode", rUTFTran.qFundCode.ToString, "")

                        ' Working copies of the amounts. One of them may be derived below when the
                        ' transaction carries no price.
                        dUnitCost = rUTFTran.TranPrice
                        dNetProceed = rUTFTran.NetProceed
                        dTranUnit = rUTFTran.TranUnit
                        ' With no price on the transaction, the price for ValueDate is looked up
                        ' for the stock, filtered by the fund's EQTSource. Single quotes in the
                        ' stock code are doubled so the filter literal stays intact.
                        If dUnitCost = 0 Then
                            bSource = GetDesc("EQTSource", "aaDORDAVIOFundSdf", "qFundCode", rUTFTran.qFundCode, "")
                            dUnitCost = GetDesc("Price", "aaDORDAVIOPriceSdf", "PriceDate", rUTFTran.ValueDate.ToString("dd-MMM-yyyy"), " AND qStockCode = '" & rUTFTran.qStockCode.Replace("'", "''") & "' AND Source = " & bSource)
                            ' If the lookup also gives zero, the row is marked "X" here. The check
                            ' before posting then skips ExecuteEqtTran, although the exchange rate
                            ' is still fetched first.
                            If dUnitCost = 0 Then 'Price or Rate not defined
                                tbUTFSingle.Item(0).Uploaded = "X"
                                tbUTFSingle.Item(0).ErrDesc = "Unable to get price dated " & rUTFTran.ValueDate.ToString("dd-MMM-yyyy") & " for Stock Code " & rUTFTran.qStockCode & "!"
                                r_iFailed += 1
                                sReturnMsg = rUTFTran.qUTFTrnID & " - " & tbUTFSingle.Item(0).ErrDesc
                            ElseIf dTranUnit = 0 And dNetProceed <> 0 Then
                                dTranUnit = Math.Round(dNetProceed / dUnitCost, 2, MidpointRounding.AwayFromZero)
                            ElseIf dNetProceed = 0 And dTranUnit <> 0 Then
                                dNetProceed = FendarenUtility.CurrencyRound(dTranUnit * dUnitCost, GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", rUTFTran.qStockCode, ""))
                            End If
                        End If
                        ' When bOverwriteExchgRate is set, a fresh fund-to-stock rate for
                        ' ValueDate replaces the rate stored on the row. sReturnMsg is passed into
                        ' both ByRef message slots of that call.
                        If bOverwriteExchgRate = True Then
                            dExchgRateSF = FendarenUtility.GetExchgRate(rUTFTran.ValueDate, _
                                                                            GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", rUTFTran.qFundCode, ""), _
                                                                            GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", rUTFTran.qStockCode, ""), 1, "T", 2, sReturnMsg, sReturnMsg, GetFundFxSource(rUTFTran.qFundCode))
                        Else
                            dExchgRateSF = rUTFTran.ExchgRateSF
                        End If
                        ' Posting happens only if nothing above marked the row "X", which in this
                        ' path means the price lookup did not fail.
                        If tbUTFSingle.Item(0).Uploaded <> "X" Then
                            'Post to Trade tables
                            cls_eqt.ExecuteEqtTran(rUTFTran.qUTFTrnID, rUTFTran.qTrnCode, rUTFTran.qFundCode, rUTFTran.qStockCode, _
                                                   rUTFTran.TradeDate, dExchgRateSF, dTranUnit, dNetProceed, rUTFTran.qCPCode, _
                                                   0, 0, 0, 0, 0, sLog, 0, rUTFTran.SettleDate, _
                                                   "NO", dUnitCost, rUTFTran.Remarks, rUTFTran.DealerKeyInDate, rUTFTran.DealerKeyInBy, _
                                                   False, rUTFTran.ValueDate, 1D, "", "", "", 0, 0, 0, 0, "", g_dtDefaultDate, _
                                                   iOptionRound, iDecimalPoint, 0, False, 0, 0, CDbl(rUTFTran.NetProceed), _
                                                   0, 0, 0, 0, 0, 0, g_dtDefaultDate, "", 0, "")
                            'Update UTF Status to Uploaded
                            tbUTFSingle.Item(0).Uploaded = "T"
                            ' NetProceed from the source row is passed separately as well, so
                            ' ExecuteEqtTran receives both the possibly derived dNetProceed and
                            ' the original value.
                            r_iDone += 1
                            sReturnMsg = rUTFTran.qUTFTrnID & " - OK"
                        End If
                    Catch ex As Exception
                        ' Any exception from a lookup, the rate call or posting marks only this
                        ' row as failed with the exception text, and the loop moves on to the next
                        ' row.
                        tbUTFSingle.Item(0).ErrDesc = ex.Message
                        'Roll back handled by external
                        tbUTFSingle.Item(0).Uploaded = "X"
                        r_iFailed += 1
                        sReturnMsg = rUTFTran.qUTFTrnID & " - " & tbUTFSingle.Item(0).ErrDesc
                    End Try
                End If
            Else
                ' This Else belongs to the bCheckErrFundStock test, so such rows are never
                ' date-checked or posted.
                tbUTFSingle.Item(0).Uploaded = "X"
                tbUTFSingle.Item(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed += 1
                sReturnMsg = rUTFTran.qUTFTrnID & " - " & tbUTFSingle.Item(0).ErrDesc
            End If
            ' Every row gets these stamps whatever its outcome, including rows that were posted.
            tbUTFSingle.Item(0).KeyInDate = dtSysNow
            ' The user name comes from the current WCF security context, as it does for every
            ' process-log row written by this class.
            tbUTFSingle.Item(0).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            ' Only rows marked "X" get a detail log entry. This includes back-dated and
            ' future-dated rows counted as pending; rows posted successfully get none.
            If tbUTFSingle.Item(0).Uploaded = "X" Then
                Dim rowNew As dsClSecurity.BoDORDAVIOProcessLogRow = tbBoDORDAVIOProcessLog.NewBoDORDAVIOProcessLogRow
                rowNew.ProcessDate = dtSysNow
                rowNew.Source = "UCRPTRANPROCESS"
                rowNew.Type = e_LogType.Information
                rowNew.Description = sReturnMsg
                rowNew.ProcessID = "ExecuteUTFProcess"
                rowNew.ProcessBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                tbBoDORDAVIOProcessLog.Rows.Add(rowNew)
            End If

            ' Each row's status is saved before the next row is read, instead of in one batch at
            ' the end.
            tadapUTFSingle.Update(tbUTFSingle)
            If tbBoDORDAVIOProcessLog.Rows.Count > 0 Then
                tadapBoDORDAVIOProcessLog.Update(tbBoDORDAVIOProcessLog)
            End If

            rUTFTran = Nothing
            ' The row message is appended and then a newline, so each row ends up on its own line
            ' in r_sMsg.
            r_sMsg = r_sMsg + sReturnMsg
            If r_sMsg.Length > 0 Then r_sMsg = r_sMsg + vbNewLine
        Next

        'Update BoDORDAVIOProcess Log
        Dim tbBoDORDAVIOProcessLog1 As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim tadapBoDORDAVIOProcessLog1 As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
        tadapBoDORDAVIOProcessLog1.Connection = GetConnection()
        ' The timestamp is taken again, so the summary rows carry a later ProcessDate than the
        ' per-row entries.
        dtSysNow = G_dtSysNow()
        ' A summary row is added only when its count is above zero. For example, failed 2, pending
        ' 0, done 5 and total 7 writes three rows: Fail, Successful and Total.
        For i As Integer = 1 To 4 '1-Fail record,2-Require Approval,3-Successful record,4-Total Processed
            Dim rowNew As dsClSecurity.BoDORDAVIOProcessLogRow = tbBoDORDAVIOProcessLog1.NewBoDORDAVIOProcessLogRow
            Dim bAddRec As Boolean = False
            With rowNew
                .ProcessDate = dtSysNow
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteUTFProcess"
                .ProcessBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                Select Case i
                    Case 1
                        .Description = "Fail Record       - " & r_iFailed
                        If r_iFailed > 0 Then bAddRec = True
                    Case 2
                        .Description = "Require Approval       - " & r_iPend
                        If r_iPend > 0 Then bAddRec = True
                    Case 3
                        .Description = "Successful Record       - " & r_iDone
                        If r_iDone > 0 Then bAddRec = True
                    Case 4
                        ' The total counts every fetched row, whether it ended up posted, pending
                        ' or failed.
                        .Description = "UTF Front Office Total       - " & tbUTFTran.Rows.Count
                        If tbUTFTran.Rows.Count > 0 Then bAddRec = True
                End Select
            End With
            If bAddRec = True Then
                tbBoDORDAVIOProcessLog1.Rows.Add(rowNew)
            End If
        Next
        If tbBoDORDAVIOProcessLog1.Rows.Count > 0 Then
            tadapBoDORDAVIOProcessLog1.Update(tbBoDORDAVIOProcessLog1)
        End If

        ' Returns True whenever the loop completes. Failures are reported only through the
        ' counters, r_sMsg and the log.
        UTFTrnProcess = True
    End Function

    ''' <summary>
    ''' Fetches the positions to roll for the date range and fund from sp_RollExchange and sends
    ''' each one to the Roll method of its product class, all inside one transaction scope.
    ''' v_bSkipVal is passed through unchanged to every Roll call.
    ''' </summary>
    Public Function EodRollExchgCycle2(ByVal v_dtStartDate As Date,
                            ByVal v_dtEndDate As Date,
                            ByVal v_sFundCode As String,
                            ByRef r_sMesg As String,
                            ByRef r_sErrMesg As String,
                            Optional ByVal v_bSkipVal As Boolean = False) _
        As Boolean

        Dim g_iEodRollExchgCycle2DayDiff As Object
        Try
            ' Complete is reached only after every row has rolled. If any Roll call throws,
            ' disposing the scope at End Using rolls back the work enlisted in it.
            Dim ts As New TransactionScope
            Using (ts)

                EodRollExchgCycle2 = False
                ' Both conditions must hold for the guard to throw. The exception goes to the
                ' Catch, which sets r_sErrMesg before rethrowing.
                If g_iEodRollExchgCycle2DayDiff = True AndAlso
                   FendarenUtility.GetSetting(g_CompanyID, "RollExchgEOD") = "False" Then
                    Throw New Exception("Roll Exchange disable. Please activate at Global Setting!")
                End If

                Dim tadapRollEx As New dsSDFSODEODTableAdapters.sp_RollExchangeTableAdapter
                Dim tbRollEx As New dsSDFSODEOD.sp_RollExchangeDataTable
                tadapRollEx.Connection = GetConnection()
                tbRollEx = tadapRollEx.GetData(v_dtStartDate, v_dtEndDate, v_sFundCode, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)

                Dim clsEqt As New ClassEquity
                Dim clsBond As New ClassBond
                Dim clsRollCash As New ClassRollCash
                Dim clsDerivative As New ClassDerivative
                Dim clsFWD As New ClassFWD
                Dim clsIrs As New ClassIRS
                Dim clsLNK As New ClassLNK
                Dim clsSBL As New ClassSBL

                ' Rows whose qProductType matches none of these cases are skipped without a
                ' message. The argument order differs between the product classes, so check each
                ' call against its signature.
                For i As Integer = 0 To tbRollEx.Rows.Count - 1
                    Select Case tbRollEx(i).qProductType
                        Case "EQT"
                            clsEqt.RollEQT(v_dtStartDate, tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, "", True, v_bSkipVal, 0)
                        Case "BND"
                            clsBond.RollBond(v_dtStartDate, "", tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, tbRollEx.Item(i).qMasterID, v_bSkipVal)
                        Case "CSH"
                            clsRollCash.RollCSHNew(tbRollEx.Item(i).qMasterID, tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, v_dtStartDate, "", v_bSkipVal)
                        Case "DEV"
                            clsDerivative.RollDerivative(v_dtStartDate, tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, tbRollEx.Item(i).qMasterID, "", v_bSkipVal)
                        Case "FWD"
                            clsFWD.RollFWD(tbRollEx.Item(i).qMasterID, tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, v_dtStartDate, "", v_bSkipVal)
                        Case "IRS"
                            clsIrs.RollIRS(v_dtStartDate, tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, tbRollEx.Item(i).qMasterID, "", v_bSkipVal)
                        Case "LNK"
                            clsLNK.RollLNK(tbRollEx.Item(i).qMasterID, "", tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, v_dtStartDate, v_bSkipVal)
                        Case "SBL"
                            clsSBL.RollSBL(v_dtStartDate, tbRollEx.Item(i).qFundCode, tbRollEx.Item(i).qStockCode, "", v_bSkipVal)
                    End Select
                Next

                r_sMesg = "100% Completed - Roll Exchange For Cycle 2 Funds Completed"
                EodRollExchgCycle2 = True

                ' Nothing done in the scope is committed unless this line runs.
                ts.Complete()
            End Using
        Catch ex As Exception
            EodRollExchgCycle2 = False
            r_sErrMesg = ex.Message
            ' The error is both stored in r_sErrMesg and rethrown, so callers must catch it; the
            ' False return is never seen.
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' Runs the price-matching and stale-price procedures for the cycle's business date, then reads
    ''' the resulting counts from the two log tables. Any findings are reported in r_sErrMesg, while
    ''' the function still returns True.
    ''' </summary>
    Public Function EODPriceMatchStalePriceCheck(ByVal v_iCycle As Integer,
                                             ByRef r_sMesg As String,
                                             ByRef r_sErrMesg As String) _
                                             As Boolean

        Dim dtStartdate As Date = GetBoBizDate(v_iCycle, 0)
        Dim bReturn As Boolean = False
        Dim iTotStalePrice As Integer
        Dim iTotPriceMatch As Integer

        Try
            Dim tbSODPriceMatching As dsSDFSODEOD.sp_EODPriceMatchingCheckDataTable
            Dim tadapSODPriceMatching As New dsSDFSODEODTableAdapters.sp_EODPriceMatchingCheckTableAdapter
            tadapSODPriceMatching.Connection = GetConnection()
            ' A 1500-second timeout is set on each long-running check procedure.
            tadapSODPriceMatching.CommandTimeout = 1500
            tbSODPriceMatching = tadapSODPriceMatching.GetData(v_iCycle, dtStartdate, "%%", "%%")

            Dim tbSODPriceStale As dsSDFSODEOD.sp_EODPriceStaleCheckDataTable
            Dim tadapSODPriceStale As New dsSDFSODEODTableAdapters.sp_EODPriceStaleCheckTableAdapter
            tadapSODPriceStale.Connection = FendarenCommon.GetConnection()
            tadapSODPriceStale.CommandTimeout = 1500
            tbSODPriceStale = tadapSODPriceStale.GetData(v_iCycle, dtStartdate)

            'get total stale price
            Dim tadapBoDORDAVIOPriceStaleLog As New dsSDFSODEODTableAdapters.BoDORDAVIOPriceStaleLogTableAdapter
            tadapBoDORDAVIOPriceStaleLog.Connection = GetConnection()
            ' The counts are read afterward by business date and cycle from the stale-price and
            ' price-match log tables.
            iTotStalePrice = tadapBoDORDAVIOPriceStaleLog.GetTotalStalePrice(dtStartdate, v_iCycle)

            'get total price match
            Dim tadapBoDORDAVIOPriceMatchLog As New dsSDFSODEODTableAdapters.BoDORDAVIOPriceMatchLogTableAdapter
            tadapBoDORDAVIOPriceMatchLog.Connection = GetConnection()
            iTotPriceMatch = tadapBoDORDAVIOPriceMatchLog.GetTotPriceMatch(dtStartdate, v_iCycle)

            ' With 3 stale and 2 unmatched, r_sErrMesg ends up as two lines; with only unmatched
            ' prices it holds just the second line, with no leading newline.
            If iTotStalePrice > 0 Then
                r_sErrMesg = CStr(iTotStalePrice) & " record(s) of Stale Price found."
            End If
            If iTotPriceMatch > 0 Then
                If r_sErrMesg.Length > 0 Then r_sErrMesg = r_sErrMesg + vbNewLine
                r_sErrMesg = r_sErrMesg + CStr(iTotPriceMatch) & " record(s) of unmatched Price to Matching Source found."
            End If
            ' Success here means the checks ran. Stale or unmatched prices do not make the
            ' function return False.
            bReturn = True
            r_sMesg = "100% Completed"

        Catch ex As Exception
            Throw ex
        End Try

        EODPriceMatchStalePriceCheck = bReturn

    End Function
    ''' <summary>
    ''' Loads the Bursa price CSV for the business date into the TmpPriceBursaOUD staging table,
    ''' then runs sp_BulkBursaPriceOUD on it. Returns False with a message if the file is missing or
    ''' if any step throws.
    ''' </summary>
    Public Function ImportPriceTxtBulkOUD(ByVal v_iCycle As Integer,
                                          ByVal v_sLocaNFile As String,
                                          ByVal v_iProcess As Integer,
                                          ByRef r_sMesg As String,
                                          ByRef r_sErrMesg As String,
                                          Optional ByVal ov_dtReUploadPriceDate As Date = Nothing,
                                          Optional ByVal ov_sChoice As String = "") As Boolean


        Dim dtStartdate As Date = GetBoBizDate(v_iCycle, 0)

        Dim sInputFileName As String
        Dim bReturn As Boolean = False

        ' A re-upload date replaces the business date unless it is Nothing or the 1-Jan-1900
        ' sentinel.
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then dtStartdate = ov_dtReUploadPriceDate

        ' The file name is the folder, a backslash, then the date as yyyyMMdd plus ".csv".
        sInputFileName = v_sLocaNFile & "\" & Format(dtStartdate, "yyyyMMdd") & ".csv"

        r_sMesg = ""
        ' A missing file returns False with only r_sMesg set; r_sErrMesg is left as the caller
        ' passed it.
        If Not File.Exists(sInputFileName) Then
            r_sMesg = "Bursa Equity Price File does not exist. " & sInputFileName
            Return bReturn
        End If
        Try
            Dim dtExcelData As DataTable
            dtExcelData = FendarenUtility.CreateEmptyDataTableByTableName("TmpPriceBursaOUD")
            ' Every line, including any header line, becomes a row, with fields copied by
            ' position. A line with more fields than the staging table has columns throws, and the
            ' Catch below handles it.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(sInputFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")

                While Not MyReader.EndOfData
                    Dim fields As String() = MyReader.ReadFields()
                    Dim newrow As DataRow = dtExcelData.NewRow
                    For i As Integer = 0 To fields.Length - 1
                        newrow(i) = fields(i)
                    Next
                    dtExcelData.Rows.Add(newrow)
                End While
            End Using

            ' The staged rows must be in the database before the procedure below runs, since it
            ' works on the staging table.
            BcpIntoDBTable(dtExcelData, "TmpPriceBursaOUD", True, False)

            Dim tbf As New dsSDFSODEODTableAdapters.sp_BulkBursaPriceOUDTableAdapter
            tbf.Connection = GetConnection()
            ' The procedure receives the effective date, the full file path and the calling user.
            tbf.GetDataPriceBursaOUD(dtStartdate, sInputFileName, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = sInputFileName & " Uploaded"
            bReturn = True


        Catch ex As Exception
            r_sErrMesg = ex.Message
            ' The exception text goes to r_sErrMesg, and r_sMesg gets a generic hint about the
            ' file's data. The function returns False.
            r_sMesg = "Error : " & sInputFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."

        End Try
        ImportPriceTxtBulkOUD = bReturn

    End Function

    ''' <summary>
    ''' Loads the exchange-rate CSV into TmpCurrencyOUD, tagging each row with its line sequence
    ''' number. It then checks that the date found in the staged data equals the effective date
    ''' before running sp_BulkCurrencyOUD.
    ''' </summary>
    Public Function ImportCcyTxtBulkOUD(ByVal v_iCycle As Integer,
                                  ByVal v_sLocaNFile As String,
                                  ByVal v_iProcess As Integer,
                                  ByRef r_sMesg As String,
                                  ByRef r_sErrMesg As String,
                                  Optional ByVal ov_dtReUploadPriceDate As Date = Nothing,
                                  Optional ByVal ov_sChoice As String = "") As Boolean

        Dim dtStartdate As Date = GetBoBizDate(v_iCycle, 0)

        Dim i As Integer


        Dim sInputFileName As String
        Dim bReturn As Boolean = False
        Dim cellNumber As Integer = 1
        Dim index As Integer = 0

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then dtStartdate = ov_dtReUploadPriceDate

        ' The file name is "EXCHANGE RATE_" plus the date as ddMMyy plus ".csv", a different
        ' pattern from the price file.
        sInputFileName = v_sLocaNFile & "\" & "EXCHANGE RATE_" & Format(dtStartdate, "ddMMyy") & ".csv"

        r_sMesg = ""
        If Not File.Exists(sInputFileName) Then
            r_sMesg = "Currency Price File does not exist. " & sInputFileName
            Return bReturn
        End If
        Try
            Dim dtExcelData As DataTable
            dtExcelData = FendarenUtility.CreateEmptyDataTableByTableName("TmpCurrencyOUD")
            Dim xDate As String
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(sInputFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")

                While Not MyReader.EndOfData
                    Dim fields As String() = MyReader.ReadFields()
                    Dim newrow As DataRow = dtExcelData.NewRow
                    ' This reuses the function-level i, so cellNumber ends up as the index of the
                    ' last field on the line.
                    For i = 0 To fields.Length - 1
                        newrow(i) = fields(i)
                        cellNumber = i
                    Next
                    ' The sequence number goes in the column after the last field. For a line with
                    ' 3 fields, cellNumber ends at 2 and becomes 3, so the 1-based line number
                    ' goes in the fourth column. Header lines are numbered too.
                    index += 1
                    cellNumber += 1
                    newrow(cellNumber) = index
                    dtExcelData.Rows.Add(newrow)
                End While
            End Using
            BcpIntoDBTable(dtExcelData, "TmpCurrencyOUD", True, False)

            ' Builds dd/MM/yyyy with zero padding. Adding 100 and keeping the right two digits
            ' turns day 7 into "107" and then "07".
            Dim dtDayTmp As String = (Right(CStr(Day(dtStartdate) + 100), 2)).ToString & "/" & _
                                     (Right(CStr(Month(dtStartdate) + 100), 2)).ToString & "/" & _
                                      Year(dtStartdate).ToString

            'cek date inside the table
            Dim adapChkDate As New dsSDFSODEODTableAdapters.TmpCurrencyOUDTableAdapter
            adapChkDate.Connection = GetConnection()
            ' The date is read back from the staged rows. If it is empty, or it differs from the
            ' effective date, the function returns False before the procedure runs.
            xDate = adapChkDate.GetOUDCcyDate()

            If xDate = "" Then
                r_sMesg = "Error : " & sInputFileName & " There is no exchange rate for the date " & dtDayTmp & " in the file. Please check."
                Return bReturn
            Else
                ' CDate parses with the current culture. A string that is not a date throws and is
                ' handled by the Catch.
                If CDate(xDate) <> dtStartdate Then
                    r_sMesg = "Error : " & sInputFileName & " There is no exchange rate for the date " & dtDayTmp & " in the file. Please check."
                    Return bReturn
                End If
            End If

            Dim tbf As New dsSDFSODEODTableAdapters.sp_BulkCurrencyOUDTableAdapter
            tbf.Connection = GetConnection()
            ' The procedure receives the effective date, the same date as a dd/MM/yyyy string, and
            ' the calling user.
            tbf.GetDataCurrencyOUD(dtStartdate, dtDayTmp, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = sInputFileName & " Uploaded"
            bReturn = True


        Catch ex As Exception
            r_sErrMesg = ex.Message

            r_sMesg = "Error : " & sInputFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            'Added  On 02 Apr 2018 For logging Purpose
            Using svrEventLog As New EventLog("Application")
                ' Besides setting the message strings, the failure is written to the Windows
                ' Application event log under this source.
                svrEventLog.Source = "FendarenOnePortFolioService"
                svrEventLog.WriteEntry("Error in ClassSODEOD.ImportCcyTxtBulkOUD : , FileName=" & sInputFileName & ", ErrorMessage=" & ex.Message)
            End Using
            'End For logging Purpose

        End Try
        ' The result is True only after the procedure call has completed without throwing.
        ImportCcyTxtBulkOUD = bReturn
    End Function


End Class
End Namespace
