' Runs end-of-day steps for front-office transactions and event-declaration uploads. FxTrnProcess
' and BNDTrnProcess load one cycle's rows and check each row against the back-office business date
' and against fund/stock pairs held in arErrCode. Each checked row has its Uploaded flag set to
' "T" for processed or "X" for held or failed. Passing bond rows are also settled through
' ClassBond.BondEVT. Both routines add to the caller's ByRef counters and write per-row and
' summary log rows. GetEventDeclaration builds a dated file name from the configured upload path's
' extension and hands the file to the matching importer.
Imports System.IO
Imports System.Transactions
Imports RiskkCommon.ClassConstant
Imports RiskkCommon.RiskkCommon
Imports RiskkCommon.RiskkGlobalVar
Imports RiskkSvc.DsClSecurity
Imports RiskkSvc.DsClSecurityTableAdapters
Imports RiskkSvc.DsProDevFo
Imports RiskkSvc.DsProDevFoTableAdapters
Imports RiskkSvc.DsSDFSODEOD
Imports RiskkSvc.dsProBndFo
Imports RiskkSvc.dsProBndFoTableAdapters

Namespace RiskkSvc
Partial Public Class ClassSODEOD


#Region "EOD Process"

    ''' <summary>
    ''' Holds "FundCode*StockCode" keys appended by bCheckErrFundStock when its update flag is True.
    ''' It stays Nothing until the first such call, and it lives on the instance, so keys recorded
    ''' earlier block later rows processed by the same ClassSODEOD object.
    ''' </summary>
    Private arErrCode() As String

    ''' <summary>
    ''' The ByRef counters are added to, never reset, so the caller's starting values carry into the
    ''' summary log. Exceptions from loading or saving are not caught here and propagate. Otherwise
    ''' the function returns True.
    ''' </summary>
    Private Function FxTrnProcess(ByVal v_iCycle As Int32, _
                              ByVal v_sProductType As String, ByRef r_iPend As Int32, _
                              ByRef r_iDone As Int32, ByRef r_iFailed As Int32) As Boolean

        ' Rows whose TradeDate differs from this cycle's business date in either direction are
        ' held with Uploaded "X" and counted as pending rather than failed.
        Dim sBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim bExist As Boolean = False
        Dim dtFxCurTrn As New FoCurOrderTrnDataTable
        Dim dtLog As New BoDORDAVIOProcessLogDataTable
        Dim adpFxCurTrn As New FoCurOrderTrnTableAdapter
        Dim adpBoDORDAVIOProcessLog As New BoDORDAVIOProcessLogTableAdapter
        Dim v_ClassCash As New ClassCash
        Dim ClsCapital As New ClassCapital
        adpFxCurTrn.Connection = GetConnection()
        adpBoDORDAVIOProcessLog.Connection = GetConnection()

        ' The rows come back as one table that is changed in memory and saved in a single Update
        ' after the loop.
        dtFxCurTrn = adpFxCurTrn.GetDataByUploadedNCloseCycle("F|X", v_iCycle, g_CompanyID, v_sProductType)

        Dim v_strLog As String
        ' One timestamp is taken before the loop, so every row's KeyInDate and its log row carry
        ' the same time.
        Dim sysdateTime As DateTime = RiskkUtility.G_dtSysNow()
        For iCount As Int32 = 0 To dtFxCurTrn.Rows.Count - 1
            Dim RowCurTrn As FoCurOrderTrnRow = dtFxCurTrn(iCount)
            ' bCheckErrFundStock returns False only when this fund/stock pair is already recorded.
            ' Such rows fail without any date check.
            If bCheckErrFundStock(RowCurTrn.qStockCode, RowCurTrn.qFundCode) Then
                ' A trade date one day before the business date gets the back-dated message, and
                ' one day after gets the future message. Both cases set "X" and add to r_iPend.
                If RowCurTrn.TradeDate <> sBizDate Then                                       'if minus or more than one day
                    If RowCurTrn.TradeDate < sBizDate Then
                        RowCurTrn.ErrDesc = "Back Dated transaction (" & RowCurTrn.TradeDate & ")"
                    End If
                    If RowCurTrn.TradeDate > sBizDate Then
                        RowCurTrn.ErrDesc = "Future transaction date (" & RowCurTrn.TradeDate & ")"
                    End If
                    RowCurTrn.Uploaded = "X"
                    r_iPend += 1
                    v_strLog = RowCurTrn.qCurTrnID & " - " & RowCurTrn.ErrDesc
                Else
                    ' Only the flag and the counter are set inside the Try. Any exception message
                    ' is stored in ErrDesc and counted as failed.
                    Try
                        RowCurTrn.Uploaded = "T"
                        r_iDone += 1
                        v_strLog = RowCurTrn.qCurTrnID & " - " & "OK"
                    Catch ex As Exception
                        RowCurTrn.ErrDesc = ex.Message
                        RowCurTrn.Uploaded = "X"
                        r_iFailed += 1
                        v_strLog = RowCurTrn.qCurTrnID & " - " & RowCurTrn.ErrDesc
                    End Try
                End If
            Else
                RowCurTrn.Uploaded = "X"
                RowCurTrn.ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed += 1
                v_strLog = RowCurTrn.qCurTrnID & " - " & RowCurTrn.ErrDesc
            End If
            ' Each row and its log entry are stamped with the caller identity from the current WCF
            ' service security context.
            RowCurTrn.KeyInDate = sysdateTime
            RowCurTrn.KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ' A log row is written for every transaction whatever the outcome. Description repeats
            ' qCurTrnID because v_strLog already begins with it.
            Dim rowLog As DsClSecurity.BoDORDAVIOProcessLogRow = dtLog.NewBoDORDAVIOProcessLogRow
            rowLog.ProcessDate = sysdateTime
            rowLog.Source = "UCRPTRANPROCESS"
            rowLog.Type = e_LogType.Information
            rowLog.Description = RowCurTrn.qCurTrnID & " : " & v_strLog
            rowLog.ProcessID = "ExecuteFxProcess"
            rowLog.ProcessBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            dtLog.Rows.Add(rowLog)
            RowCurTrn = Nothing
        Next
        sysdateTime = RiskkUtility.G_dtSysNow()
        ' Builds up to four summary rows, adding each one only when its count is positive. For
        ' example, failed 0, pending 2, done 5 and total 7 gives three rows: pending, successful
        ' and total.
        For iCount As Int32 = 1 To 4
            Dim rowLog As DsClSecurity.BoDORDAVIOProcessLogRow = dtLog.NewBoDORDAVIOProcessLogRow
            Dim v_bAddRow As Boolean = False
            With rowLog
                .ProcessDate = sysdateTime
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteFxProcess"
                .ProcessBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                Select Case iCount
                    Case 1 : .Description = "Fail Record       - " & r_iFailed
                        If r_iFailed > 0 Then v_bAddRow = True
                    Case 2 : .Description = "Require Approval       - " & r_iPend
                        If r_iPend > 0 Then v_bAddRow = True
                    Case 3 : .Description = "Successful Record       - " & r_iDone
                        If r_iDone > 0 Then v_bAddRow = True
                    Case 4 : .Description = "Money Market Front Office Total       - " & dtFxCurTrn.Rows.Count
                        If dtFxCurTrn.Rows.Count > 0 Then v_bAddRow = True
                End Select
            End With
            If v_bAddRow Then dtLog.Rows.Add(rowLog)
        Next

        ' Transaction rows are saved before log rows. With no rows and zero incoming counters,
        ' dtLog is also empty and neither adapter is called.
        If dtFxCurTrn.Rows.Count > 0 Then adpFxCurTrn.Update(dtFxCurTrn)
        If dtLog.Rows.Count > 0 Then adpBoDORDAVIOProcessLog.Update(dtLog)

        FxTrnProcess = True
    End Function

    ''' <summary>
    ''' Works in two modes. With v_bUpdateErr True it appends the key and returns True. Otherwise it
    ''' returns False when the key is found, and True when it is absent or when no key has been
    ''' recorded yet. Fund "F1" with stock "S1" gives the key "F1*S1".
    ''' </summary>
    Private Function bCheckErrFundStock(ByVal v_sStockCode As String, ByVal v_sFundCode As String, Optional ByVal v_bUpdateErr As Boolean = False) As Boolean

        bCheckErrFundStock = False

        Dim v_bNoErr As Boolean = False
        Dim v_sFundStockCode As String = v_sFundCode & "*" & v_sStockCode
        If v_bUpdateErr = True Then
            ' ReDim to -1 creates an empty array of Length 0. Each ReDim Preserve then grows it by
            ' one: Length 2 becomes indices 0 to 2, and the new key goes at index 2.
            If IsNothing(arErrCode) Then ReDim arErrCode(-1)
            ReDim Preserve arErrCode(arErrCode.Length)
            arErrCode(arErrCode.Length - 1) = v_sFundStockCode
        ElseIf Not IsNothing(arErrCode) Then    'second part of the cycle
            ' Array.IndexOf compares with String.Equals, so the match is exact and case-sensitive.
            Dim index As Integer = Array.IndexOf(arErrCode, v_sFundStockCode)
            If index > -1 Then
                bCheckErrFundStock = v_bNoErr
                Exit Function
            End If
        End If

        v_bNoErr = True
        bCheckErrFundStock = v_bNoErr

    End Function

    ''' <summary>
    ''' Unlike the FX routine, each row is re-read by its ID and saved on its own inside the loop.
    ''' Rows saved before an uncaught exception stay saved. r_sMsg collects one text line per row.
    ''' </summary>
    Private Function BNDTrnProcess(ByVal v_iCycle As Int32, ByRef r_iPend As Int32, ByRef r_iDone As Int32, ByRef r_iFailed As Int32, ByRef r_sMsg As String) As Boolean
        BNDTrnProcess = False

        Dim v_sBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim v_tblView As New dsProBndFo.FoBndPositionTrnDataTable
        Dim v_adpBoBndTrn As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
        v_adpBoBndTrn.Connection = RiskkCommon.GetConnection()

        ' CInt raises an exception when a setting is not numeric, and this happens before any row
        ' is touched.
        Dim v_iRoundOption As Integer = CInt(RiskkUtility.GetSetting(g_CompanyID, "RoundOption"))
        Dim v_iRoundDecPoint As Integer = CInt(RiskkUtility.GetSetting(g_CompanyID, "RoundDecPoint"))
        ' Initialize Variable
        Dim v_sLogDesc As String
        Dim v_ClsBond As New ClassBond
        Dim v_dblExchgRate As Double = 0.0

        ' Load Data From Front Office
        v_tblView = v_adpBoBndTrn.GetDataByUploaded_StockCycle("AB|BB|F|AA|BF|X", v_iCycle, g_CompanyID)
        Dim sysdateTime As DateTime = RiskkUtility.G_dtSysNow()
        For iCount As Integer = 0 To v_tblView.Rows.Count - 1
            Dim v_RowBndTrn As FoBndPositionTrnRow = v_tblView(iCount)
            Dim tblBndTrn As New dsProBndFo.FoBndPositionTrnDataTable
            Dim adpBndTrn As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
            adpBndTrn.Connection = RiskkCommon.GetConnection()
            ' All changes go to this freshly read copy, tblBndTrn(0), not to v_RowBndTrn, and only
            ' this copy is saved.
            tblBndTrn = adpBndTrn.GetDataByBndTrnID(v_RowBndTrn.qBndTrnID)
            Dim dtLog As New BoDORDAVIOProcessLogDataTable
            Dim adpBoDORDAVIOProcessLog As New BoDORDAVIOProcessLogTableAdapter
            adpBoDORDAVIOProcessLog.Connection = RiskkCommon.GetConnection()
            ' "AB" and "BB" rows are counted as pending and keep their Uploaded value. They still
            ' get KeyInDate and KeyInBy stamped and saved below.
            If v_RowBndTrn.Uploaded = "AB" Or v_RowBndTrn.Uploaded = "BB" Then
                r_iPend += 1
                v_sLogDesc = v_RowBndTrn.qBndTrnID & " - pending for approval"
            Else
                If (bCheckErrFundStock(v_RowBndTrn.qStockCode, v_RowBndTrn.qFundCode)) Then
                    ' Applies the same date rule as the FX routine: any mismatch holds the row as
                    ' pending with "X".
                    If v_RowBndTrn.TradeDate <> v_sBizDate Then            'if minus or more than one day
                        If v_RowBndTrn.TradeDate < v_sBizDate Then
                            tblBndTrn(0).ErrDesc = "Back Dated transaction (" & v_RowBndTrn.TradeDate & ")"
                        End If
                        If v_RowBndTrn.TradeDate > v_sBizDate Then
                            tblBndTrn(0).ErrDesc = "Future transaction date (" & v_RowBndTrn.TradeDate & ")"
                        End If
                        tblBndTrn(0).Uploaded = "X"
                        r_iPend += 1
                        v_sLogDesc = v_RowBndTrn.qBndTrnID & " - " & tblBndTrn(0).ErrDesc
                    Else
                        Try
                            ' When bOverwriteExchgRate is set, the rate for the trade date is
                            ' looked up from the fund's and the stock's currencies through the
                            ' fund's FX source.
                            If bOverwriteExchgRate Then
                                ' In case there is inconsistent simplified fwd calculation
                                ' EVT sometimes overwrite the Exchange rate with simplified fwd exchange rate.
                                ' Data present in Bloomberg for simplified fwd is NOT accurate.
                                v_dblExchgRate = RiskkUtility.GetExchgRate(v_RowBndTrn.TradeDate, RiskkUtility.GetDesc("FundCurrency", "aaDORDAVIOFundSdf", _
                                                        "qFundCode", v_RowBndTrn.qFundCode, ""), RiskkUtility.GetDesc("StockCurrency", _
                                                        "aaDORDAVIOSecuritySdf", "qStockCode", v_RowBndTrn.qStockCode, ""), 1, "T", 2, _
                                                        v_sLogDesc, v_sLogDesc, RiskkUtility.GetFundFxSource(v_RowBndTrn.qFundCode))
                            Else
                                ' Get exchange rate sent by front office
                                v_dblExchgRate = v_RowBndTrn.ExchgRateSF
                            End If
                            ' Perform Settlement
                            v_ClsBond.BondEVT(v_RowBndTrn.BndBuyTrnID, v_RowBndTrn.SettleGroup, _
                                            v_RowBndTrn.qFundCode, v_RowBndTrn.qStockCode, _
                                            v_RowBndTrn.TradeDate, v_RowBndTrn.qTrnCode, v_RowBndTrn.qBndTrnID, _
                                            v_RowBndTrn.FaceValue, v_RowBndTrn.Cost, v_RowBndTrn.Price, v_RowBndTrn.Yield, _
                                            v_RowBndTrn.Proceed, v_RowBndTrn.Proceed, v_RowBndTrn.AccInt, v_RowBndTrn.TradeDate, _
                                            v_RowBndTrn.ValueDate, v_RowBndTrn.TradeDate, v_RowBndTrn.SettCurrency, _
                                            v_RowBndTrn.ParID, v_RowBndTrn.CustodianFee, v_RowBndTrn.CustodianCode, _
                                            v_RowBndTrn.qTranMethod, v_RowBndTrn.DealerKeyInDate, v_RowBndTrn.DealerKeyInBy, _
                                            v_RowBndTrn.CrossTrade, v_RowBndTrn.qCPCode, v_RowBndTrn.Remarks, v_RowBndTrn.LCD, _
                                            v_RowBndTrn.NCD, v_dblExchgRate, v_RowBndTrn.WSPrice, v_RowBndTrn.OrderWSYield, _
                                            v_RowBndTrn.WSProfit, v_RowBndTrn.WSSettledValue, v_RowBndTrn.OtherFees, _
                                            v_RowBndTrn.qInvType, v_RowBndTrn.MaturityDate.ToShortDateString, _
                                            False, "")

                            ' "T" is set only after the rate lookup and BondEVT both return
                            ' without an exception. Any exception from either marks the row "X"
                            ' and counts it as failed.
                            tblBndTrn(0).Uploaded = "T"
                            r_iDone += 1
                            v_sLogDesc = v_RowBndTrn.qBndTrnID & " - " & "OK"
                        Catch ex As Exception
                            tblBndTrn(0).ErrDesc = ex.Message
                            tblBndTrn(0).Uploaded = "X"
                            r_iFailed += 1
                            v_sLogDesc = v_RowBndTrn.qBndTrnID & " - " & tblBndTrn(0).ErrDesc
                        End Try
                    End If
                Else
                    tblBndTrn(0).Uploaded = "X"
                    tblBndTrn(0).ErrDesc = "Previous Fund & Stock Error Detected"
                    r_iFailed += 1
                    v_sLogDesc = v_RowBndTrn.qBndTrnID & " - " & tblBndTrn(0).ErrDesc
                End If
            End If

            tblBndTrn(0).KeyInDate = sysdateTime
            tblBndTrn(0).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ' Only "X" rows get a log entry here. Successful and pending rows appear only in
            ' r_sMsg and in the summary counts.
            If tblBndTrn(0).Uploaded = "X" Then
                Dim rowLog As BoDORDAVIOProcessLogRow = dtLog.NewBoDORDAVIOProcessLogRow
                rowLog.ProcessDate = sysdateTime
                rowLog.Source = "UCRPTRANPROCESS"
                rowLog.Type = e_LogType.Information
                rowLog.Description = v_sLogDesc
                rowLog.ProcessID = "ExecuteBNDProcess"
                rowLog.ProcessBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                dtLog.Rows.Add(rowLog)
            End If
            ' The log table and its adapter are new on each iteration, so this saves only the
            ' current row's log entry.
            adpBndTrn.Update(tblBndTrn)
            If dtLog.Rows.Count > 0 Then adpBoDORDAVIOProcessLog.Update(dtLog)
            v_RowBndTrn = Nothing
            ' A CRLF is appended whenever the text is non-empty, so each row's line ends with a
            ' break, e.g. "B1 - OK" then "B2 - OK", each followed by CRLF.
            r_sMsg = r_sMsg & v_sLogDesc
            If r_sMsg.Length > 0 Then r_sMsg += vbCrLf
        Next
        sysdateTime = RiskkUtility.G_dtSysNow()
        ' A separate table is needed for the summary rows because dtLog is recreated for each row.
        Dim dtLogFinal As New BoDORDAVIOProcessLogDataTable
        Dim adpBoDORDAVIOProcessLogFinal As New BoDORDAVIOProcessLogTableAdapter
        adpBoDORDAVIOProcessLogFinal.Connection = RiskkCommon.GetConnection()

        ' Uses the same four-row rule as the FX routine, with the total taken from the rows
        ' originally loaded.
        For iCount As Int32 = 1 To 4
            Dim rowLog As DsClSecurity.BoDORDAVIOProcessLogRow = dtLogFinal.NewBoDORDAVIOProcessLogRow
            Dim v_bAddRow As Boolean = False
            With rowLog
                .ProcessDate = sysdateTime
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteBNDProcess"
                .ProcessBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                Select Case iCount
                    Case 1 : .Description = "Fail Record       - " & r_iFailed
                        If r_iFailed > 0 Then v_bAddRow = True
                    Case 2 : .Description = "Require Approval       - " & r_iPend
                        If r_iPend > 0 Then v_bAddRow = True
                    Case 3 : .Description = "Successful Record       - " & r_iDone
                        If r_iDone > 0 Then v_bAddRow = True
                    Case 4 : .Description = "Bond Front Office Total       - " & v_tblView.Rows.Count
                        If v_tblView.Rows.Count > 0 Then v_bAddRow = True
                End Select
            End With
            If v_bAddRow Then dtLogFinal.Rows.Add(rowLog)
        Next
        If dtLogFinal.Rows.Count > 0 Then adpBoDORDAVIOProcessLogFinal.Update(dtLogFinal)
        BNDTrnProcess = True

    End Function

    ''' <summary>
    ''' Returns False with r_sErrMsg set when no "UploadEvtDec" path is configured for the cycle or
    ''' the dated file is missing. Otherwise it returns whatever the chosen importer returns.
    ''' </summary>
    Public Function GetEventDeclaration(ByVal v_iCycle As Int32, ByRef r_sMsg As String, ByRef r_sErrMsg As String) As Boolean
        GetEventDeclaration = False

        Dim v_bResult As Boolean = False

        Dim v_sBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim v_tblView As New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim adpaaDORDAVIOPriceUploadSdf As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        Dim v_sUploadPath As String = ""

        adpaaDORDAVIOPriceUploadSdf.Connection = RiskkCommon.GetConnection()
        ' Only the first returned row's Path is used.
        v_tblView = adpaaDORDAVIOPriceUploadSdf.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria("UploadEvtDec", Nothing, v_iCycle, Nothing, Nothing, 1, 0, Nothing)

        If v_tblView.Rows.Count > 0 Then
            v_sUploadPath = v_tblView(0).Path
        End If

        'check if path length equals zero - if yes declaration function not found
        If Len(v_sUploadPath) = 0 Then
            r_sErrMsg = "UploadEvtDec Function not found.Please consult system administrator."
            GetEventDeclaration = v_bResult
            Exit Function
        End If

        ' The extension is the text after the last dot. A path with no dot gives a single element,
        ' which matches no case below.
        Dim v_sUploadText() As String = v_sUploadPath.Split(".")

        ' UCase makes the extension match the cases regardless of letter case.
        Select Case UCase(v_sUploadText(UBound(v_sUploadText)))
            Case "ASC"
                Dim v_sFileName As String
                ' Company "IP" uses a day-month-year name and all others use month-day-year, each
                ' as six digits.
                If g_CompanyID = "IP" Then
                    v_sFileName = Format(v_sBizDate, "ddMMyy") & ".ASC"
                Else
                    v_sFileName = Format(v_sBizDate, "MMddyy") & ".ASC"
                End If
                ' The whole path is upper-cased first, so an "EVT.asc" placeholder becomes "EVT"
                ' followed by the six-digit date and ".ASC".
                v_sUploadPath = v_sUploadPath.ToUpper.Replace(".ASC", v_sFileName)
                If Not File.Exists(v_sUploadPath) Then
                    r_sErrMsg = "Event declaration file not found. Please ensure that the file is put under right directory." & vbCr & vbCr & v_sUploadPath
                    GetEventDeclaration = v_bResult
                    Exit Function
                Else
                    v_bResult = ImportDecFrmBloomberg(v_sUploadPath, v_iCycle, r_sErrMsg, r_sMsg)
                End If

            Case "CSV"
                Dim v_sFileName As String
                ' The placeholder ".csv" is replaced with "klse", the yyMMdd business date and
                ' ".csv".
                v_sFileName = "klse" & Format(v_sBizDate, "yyMMdd") & ".csv"
                v_sUploadPath = v_sUploadPath.Replace(".csv", v_sFileName)
                ' Dir returns an empty string when no matching normal file exists.
                If Dir(v_sUploadPath, vbNormal) = "" Then
                    r_sErrMsg = "Event declaration file not found. Please ensure that the file is put under right directory." & vbCr & vbCr & v_sUploadPath
                    GetEventDeclaration = v_bResult
                    Exit Function
                Else
                    v_bResult = ImportDecFrmBernamaTxt(v_sUploadPath, v_iCycle, r_sErrMsg, r_sMsg)
                End If

            Case "XLS"
                Dim v_sFileName As String
                v_sFileName = "ent" & Format(v_sBizDate, "yyMMdd") & ".xls"
                v_sUploadPath = v_sUploadPath.Replace(".xls", v_sFileName)
                If Dir(v_sUploadPath, vbNormal) = "" Then
                    r_sErrMsg = "Event declaration file not found. Please ensure that the file is put under right directory." & vbCr & vbCr & v_sUploadPath
                    GetEventDeclaration = v_bResult
                    Exit Function
                Else
                    v_bResult = ImportDecFrmLabRe(v_sUploadPath, v_iCycle, r_sErrMsg, r_sMsg)
                End If

            ' The file name is fixed and there is no existence check here. The importer receives
            ' the path as built.
            Case "PDF"
                Dim v_sFileName As String
                v_sFileName = "listed_companies_entitlements.pdf"
                v_sUploadPath = v_sUploadPath.Replace(".pdf", v_sFileName)
                v_bResult = ImportDecFrmBursaPdf(v_sUploadPath, v_iCycle, r_sErrMsg, r_sMsg)
        End Select

        ' An extension matching no case leaves v_bResult False and r_sErrMsg unchanged.
        GetEventDeclaration = v_bResult

    End Function

#End Region

End Class
End Namespace
