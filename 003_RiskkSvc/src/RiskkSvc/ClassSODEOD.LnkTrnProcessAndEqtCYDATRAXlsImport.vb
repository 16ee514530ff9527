' Runs two end-of-day jobs for ClassSODEOD: it posts LNK front-office transactions through
' ClassLNK, and it loads daily equity prices from an Excel workbook into the price table.
' LNKTrnProcess walks the cycle's transactions and sorts each one as posted, pending or failed. It
' stamps the status on the transaction row, logs rows that were not posted, and ends with up to
' four summary log entries. The two import functions open a dated workbook with DevExpress
' Spreadsheet, find the row count with a COUNTA formula and read a copied range. For each new
' stock code they insert a price row, or in re-upload mode update the existing one, keyed by date,
' code and source. Every database write happens row by row, so a failure partway keeps the earlier
' writes.
Imports System.Math
Imports System.IO
Imports System.ServiceModel
Imports RiskkSvc.FendarenCommon
Imports RiskkSvc.FendarenUtility
Imports DevExpress.Spreadsheet
Imports RiskkSvc.clsFa.enmPortCode
Imports RiskkSvc.clsFa.enmCostingMethod
Imports DevExpress.Spreadsheet.Functions

Namespace RiskkSvc
Partial Public Class ClassSODEOD

#Region "End Of Day"

#Region "LNK Process"

    ''' <summary>
    ''' Adds to the three ByRef counters without resetting them, so the totals include whatever the
    ''' caller passes in, and appends one message line per transaction to r_sMsg. Errors from the
    ''' posting step are caught and recorded on the row, and the function returns True when it
    ''' reaches the end.
    ''' </summary>
    Private Function LNKTrnProcess(ByVal v_iCycle As Integer,
                              ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer,
                              ByRef r_sMsg As String) As Boolean

        ' Trade dates are compared with this business date, and only rows dated exactly on it are
        ' posted.
        Dim dtBoBizDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim dsLNKTran As New DsProDevFo.FoLnkPositionTrnDataTable
        Dim dtaLNKTran As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
        dtaLNKTran.Connection = GetConnection()
        Dim sMsg As String

        Dim objLNK As New ClassLNK          'LNK Obj

        Dim dSpotExchgRate As Double = 0.0

        ' The "X|F" filter, the cycle and the company select the batch. This table is only read,
        ' and every status change goes through the per-row copy fetched below.
        dsLNKTran = dtaLNKTran.GetDataByUploadedNCloseCycle("X|F", v_iCycle, g_CompanyID)
        Dim dtNow As Date = G_dtSysNow()

        For i As Integer = 0 To dsLNKTran.Rows.Count - 1
            Dim drLNKTran As Global.RiskkSvc.DsProDevFo.FoLnkPositionTrnRow
            drLNKTran = dsLNKTran(i)

            Dim dsTran As New DsProDevFo.FoLnkPositionTrnDataTable
            Dim dtaTran As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter
            dtaTran.Connection = GetConnection()
            ' The transaction is fetched again by its ID into a table of its own, so it can be
            ' saved on its own right after processing. Every later step writes to dsTran(0), so
            ' this lookup is expected to return that row.
            dsTran = dtaTran.GetDataByLnkTrnID(drLNKTran.qLnkTrnID)

            ' A new log table is built for each transaction, so each pass saves at most one log
            ' entry of its own.
            Dim datFoProLogX As New dsClSecurity.BoDORDAVIOProcessLogDataTable
            Dim dtaFoProLogX As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
            dtaFoProLogX.Connection = GetConnection()

            ' The trade date is examined only when this check passes; otherwise the row fails at
            ' once with the "Previous Fund & Stock Error Detected" message.
            If bCheckErrFundStock(drLNKTran.qStockCode, drLNKTran.qFundCode, False) Then

                ' A trade date before or after the business date is not posted. The row gets an
                ' explanatory ErrDesc and status X and counts as pending, not failed.
                If Not drLNKTran.TradeDate = dtBoBizDate Then
                    If drLNKTran.TradeDate < dtBoBizDate Then
                        dsTran(0).ErrDesc = "Back Dated transaction (" & drLNKTran.TradeDate & ")"
                    End If
                    If drLNKTran.TradeDate > dtBoBizDate Then
                        dsTran(0).ErrDesc = "Future transaction date (" & drLNKTran.TradeDate & ")"
                    End If
                    dsTran(0).Uploaded = "X"         'let real time to do the job
                    r_iPend += 1
                    sMsg = drLNKTran.qLnkTrnID & " - " & dsTran(0).ErrDesc
                    'this is for back date transaction
                Else
                    Try

                        ' When bOverwriteExchgRate is set, the spot rate is looked up for the
                        ' trade date from the fund's currency and the stock's currency, using the
                        ' fund's FX source. Otherwise the rate stored on the transaction row is
                        ' used as it is.
                        If bOverwriteExchgRate = True Then
                            Dim dtTradeDate As Date = drLNKTran.TradeDate
                            Dim sTransactionCurrency As String = GetDesc("FundCurrency", "aaDORDAVIOFundSdf", "qFundCode", drLNKTran.qFundCode, "")
                            Dim sPortfolioCurrency As String = GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", drLNKTran.qStockCode, "")
                            Dim iHomeCurrencyCode As Integer = 1
                            Dim sOperation As String = "T"
                            Dim iProxyMethod As Integer = 2
                            Dim iFx_Source As Integer = GetFundFxSource(drLNKTran.qFundCode)

                            dSpotExchgRate = GetExchgRate(dtTradeDate, sTransactionCurrency, sPortfolioCurrency, iHomeCurrencyCode, sOperation, iProxyMethod, sMsg, sMsg, iFx_Source)
                        Else
                            dSpotExchgRate = drLNKTran.ExchgRateSF
                        End If

                        ' The LNK transaction ID is passed in both of the first two arguments. Any
                        ' exception raised here lands in the Catch below, so one bad transaction
                        ' does not stop the rest of the batch.
                        objLNK.ExecuteLNKModule(drLNKTran.qLnkTrnID, drLNKTran.qLnkTrnID, drLNKTran.qLnkOrderID, v_iCycle,
                                                drLNKTran.qTrnCode, drLNKTran.qFundCode, drLNKTran.qStockCode, drLNKTran.TradeDate,
                                                drLNKTran.ValueDate, drLNKTran.PayDate, drLNKTran.MaturityDate, drLNKTran.TradeDate,
                                                drLNKTran.ExpiryDate, drLNKTran.qCPCode, drLNKTran.SettCurrency, drLNKTran.StrikePrice, drLNKTran.SpotPrice,
                                                drLNKTran.Yield, drLNKTran.WSYield, drLNKTran.PrincipalAmt, drLNKTran.WSSettleValue,
                                                drLNKTran.WSProfit, drLNKTran.SettleAmount, "LNK Batch Process", "",
                                                0.0, False, False, drLNKTran.fPriceMultiple,
                                                drLNKTran.UnderlyingAsset, drLNKTran.ExcelBasis, drLNKTran.ValCode, drLNKTran.qDerType,
                                                drLNKTran.LNPrice, drLNKTran.AltCurUFV, dSpotExchgRate, "", drLNKTran.qCurrencyPair)

                        ' T marks a posted row. X marks every row that was not posted, whether
                        ' pending or failed, and only X rows get an individual process-log entry
                        ' below.
                        dsTran(0).Uploaded = "T"
                        r_iDone += 1
                        sMsg = drLNKTran.qLnkTrnID & " - " & "OK"

                    Catch ex As Exception
                        dsTran(0).ErrDesc = ex.Message
                        dsTran(0).Uploaded = "X"
                        r_iFailed += 1
                        sMsg = drLNKTran.qLnkTrnID & " - " & dsTran(0).ErrDesc
                    End Try
                End If
            Else
                dsTran(0).Uploaded = "X"
                dsTran(0).ErrDesc = "Previous Fund & Stock Error Detected"
                r_iFailed += 1
                sMsg = drLNKTran.qLnkTrnID & " - " & dsTran(0).ErrDesc
            End If

            ' Every row is stamped with the time and the calling service identity, whatever its
            ' outcome.
            dsTran(0).KeyInDate = dtNow
            dsTran(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

            ' The log description reuses sMsg, so the entry carries the transaction ID and its
            ' ErrDesc.
            If dsTran(0).Uploaded = "X" Then
                Dim drFoProLog As dsClSecurity.BoDORDAVIOProcessLogRow = Nothing
                drFoProLog = datFoProLogX.NewBoDORDAVIOProcessLogRow
                With drFoProLog
                    .ProcessDate = dtNow
                    .Source = "UCRPTRANPROCESS"
                    .Type = e_LogType.Information
                    .Description = sMsg
                    .ProcessID = "ExecuteLnkProcess"
                    .ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                End With
                datFoProLogX.Rows.Add(drFoProLog)
            End If

            ' Status and log are saved on each pass, so rows handled before an exception that
            ' escapes the loop stay saved.
            dtaTran.Update(dsTran)

            If datFoProLogX.Rows.Count > 0 Then
                dtaFoProLogX.Update(datFoProLogX)
            End If

            drLNKTran = Nothing

            ' sMsg is non-empty on each outcome path, so every transaction adds its message
            ' followed by a line break.
            r_sMsg = r_sMsg & sMsg
            If r_sMsg.Length > 0 Then r_sMsg &= vbCrLf
        Next i

        '=============== Save Process ErrorLog ===============

        Dim datProcessLog As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim dtaProcessLog As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter
        dtaProcessLog.Connection = GetConnection()

        ' The summary entries get a fresh timestamp, later than the one on the per-row entries.
        dtNow = G_dtSysNow()

        ' Four summary entries are built: failed, pending (labelled as requiring approval),
        ' successful, and the batch total. Each is kept only when its count is above zero. For
        ' example, with 10 rows, 7 posted, 2 pending and 1 failed, and counters starting at zero,
        ' all four entries are written with those numbers.
        For i As Integer = 1 To 4
            Dim drProcessLog As dsClSecurity.BoDORDAVIOProcessLogRow = Nothing
            Dim bValid As Boolean = False

            drProcessLog = datProcessLog.NewBoDORDAVIOProcessLogRow

            With drProcessLog
                .ProcessDate = dtNow
                .Source = "UCRPTRANPROCESS"
                .Type = e_LogType.Information
                .ProcessID = "ExecuteLnkProcess"
                .ProcessBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                Select Case i
                    Case 1
                        .Description = "Fail Record       - " & r_iFailed
                        If r_iFailed > 0 Then bValid = True
                    Case 2
                        .Description = "Require Approval       - " & r_iPend
                        If r_iPend > 0 Then bValid = True
                    Case 3
                        .Description = "Successful Record       - " & r_iDone
                        If r_iDone > 0 Then bValid = True
                    Case 4
                        .Description = "LNK Front Office Total       - " & dsLNKTran.Rows.Count
                        If dsLNKTran.Rows.Count > 0 Then bValid = True
                End Select
            End With

            If bValid Then datProcessLog.Rows.Add(drProcessLog)
        Next

        If datProcessLog.Rows.Count > 0 Then dtaProcessLog.Update(datProcessLog)

        LNKTrnProcess = True

    End Function

#End Region


    'This is the code for the CYDATRA NEW file
    Public Function ImportEqtCYDATRAXls(ByVal v_iCycle As Integer,
                                  ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                  ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        ' Reads the price workbook for the business date, or the re-upload date, and for each
        ' stock code writes an API price (source 1, column I) and a provider price (source 9,
        ' column H). It returns True with "n Record Uploaded" on success. It returns False with a
        ' message when the file is missing, when an MTM date differs from the target date, or when
        ' a cell fails to convert.
        Dim workbook As Workbook = New Workbook
        Dim workbook1 As Workbook = New Workbook
        Dim i, j As Integer

        Dim dtOD As Date = GetBoBizDate(v_iCycle, 0)

        Dim iCount As Integer = 0
        Dim sNextStockCode, sPrevStockCode, sFilePath As String
        Dim bRtn As Boolean = False
        Dim sCollateralIssuer As String
        Dim iNextRow As Integer = 0
        Dim iPreRow As Integer = 0
        Dim iCurrentRow As Integer = 0
        Dim dApiPrice, dProvPrice As Double
        Dim dPriceColJ, dUpdateFlag, dPriceColO As Double
        Dim dMtmDate As Date

        Dim bUpdateApi As Boolean = False
        Dim bUpdateProv As Boolean = False


        ' A re-upload date other than the default or 1-Jan-1900 replaces the business date. It also
        ' switches to update mode below, which applies when dtOD equals that date.
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> "1-Jan-1900" Then
            dtOD = ov_dtReUploadPriceDate
        End If
        ' The file name is fixed: the folder in v_sLocaNFile, then "Price as of ", then the date
        ' as eight digits in ddMMyyyy order, then .xlsx.
        sFilePath = v_sLocaNFile & "\" & "Price as of " & Format(dtOD, "ddMMyyyy") & ".xlsx"

        r_sMesg = ""

        If File.Exists(sFilePath) Then
            workbook.LoadDocument(sFilePath, DocumentFormat.Xlsx)
            workbook.Options.Culture = System.Globalization.CultureInfo.CurrentCulture
            workbook1.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

            Try
                ' The row count comes from a COUNTA formula written into Z1 of the loaded sheet
                ' and evaluated by Calculate. It counts non-blank cells in column B, so it equals
                ' the last data row only while column B has no gaps and row 1 is its single
                ' header. With a header and 50 filled rows, lastRow is 51 and rows 2 to 51 are
                ' read.
                workbook.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(B:B))"
                workbook.Worksheets(0).Calculate()
                Dim lastRow As Integer = workbook.Worksheets(0).Range("Z1").Value.ToString

                ' Only A1:IV2000 is copied into the second workbook, and every later read uses
                ' that copy, so rows past 2000 read as empty cells.
                workbook1.Worksheets(0).Range("A1:IV2000").CopyFrom(workbook.Worksheets(0).Range("A1:IV2000"), PasteSpecial.Formulas)

                workbook1.Worksheets(0).Range("F:F").NumberFormat = "dd-MMM-yyyy"

                Dim dsApiRes, dsProvRes As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
                Dim dtaPriceSdf As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
                dtaPriceSdf.Connection = GetConnection()
                Dim dsStockSdf As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
                Dim dtaStockSdf As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter

                dtaStockSdf.Connection = GetConnection()
                Dim dsEqtSdf As New dsSDFEquity.aaEqtSecurityPdfDataTable
                Dim dtaEqtSdf As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
                dtaEqtSdf.Connection = GetConnection()

                Dim drApi, drProv As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                Dim dtNow As Date = G_dtSysNow()

                sPrevStockCode = ""
                For i = 2 To lastRow
                    sCollateralIssuer = workbook1.Worksheets(0).Range("B" & i).Value.ToString.Trim
                    ' These conversions run on every row, including columns J and O, so a
                    ' non-numeric or non-date cell in F, H, I, J or O throws. That ends the loop
                    ' in the Catch with the generic data-error message.
                    dApiPrice = CDbl(workbook1.Worksheets(0).Range("I" & i).Value.ToString)
                    dProvPrice = CDbl(workbook1.Worksheets(0).Range("H" & i).Value.ToString)
                    dMtmDate = CDate(workbook1.Worksheets(0).Range("F" & i).Value.ToString)
                    dPriceColJ = Round(CDbl(workbook1.Worksheets(0).Range("J" & i).Value.ToString), 9)
                    dUpdateFlag = CDbl(IIf(workbook1.Worksheets(0).Range("N" & i).Value.ToString = "Y", 1, 0))
                    dPriceColO = Round(CDbl(workbook1.Worksheets(0).Range("O" & i).Value.ToString), 9)

                    ' Only the first row of each run of consecutive equal stock codes writes
                    ' prices. Repeated rows directly below it are skipped but still counted, so
                    ' codes A, A, B save two stocks and report "3 Record Uploaded".
                    If sCollateralIssuer <> sPrevStockCode Then
                        ' The date check runs only on the first row of each run. Stocks before it
                        ' are already saved, so an abort here leaves them in the table.
                        If dMtmDate <> dtOD Then
                            r_sMesg = "0|Abort! MTM Date not equal to Business Date"
                            Return False
                        End If

                        ' dtOD equals the re-upload date only when a real re-upload date has
                        ' replaced the business date. In that case the existing row for this date,
                        ' code and source is fetched and updated if it exists. In every other case
                        ' a new row is inserted.
                        If dtOD <> ov_dtReUploadPriceDate Then
                            drApi = dsApiRes.NewaaDORDAVIOPriceSdfRow
                        Else
                            dsApiRes = dtaPriceSdf.GetDataByDateCodeSource(dtOD, sCollateralIssuer, 1)
                            If dsApiRes.Rows.Count = 0 Then
                                drApi = dsApiRes.NewaaDORDAVIOPriceSdfRow
                            Else
                                drApi = dsApiRes(0)
                                bUpdateApi = True
                            End If
                        End If

                        If dtOD <> ov_dtReUploadPriceDate Then
                            drProv = dsProvRes.NewaaDORDAVIOPriceSdfRow
                        Else
                            dsProvRes = dtaPriceSdf.GetDataByDateCodeSource(dtOD, sCollateralIssuer, 9)
                            If dsProvRes.Rows.Count = 0 Then
                                drProv = dsProvRes.NewaaDORDAVIOPriceSdfRow
                            Else
                                drProv = dsProvRes(0)
                                bUpdateProv = True
                            End If
                        End If


                        ' A new row is attached to its table before saving, while a fetched row
                        ' already belongs to one. Clearing bUpdateApi makes the next stock start
                        ' in insert mode.
                        With drApi
                            .PriceDate = dtOD
                            .qStockCode = sCollateralIssuer
                            .Source = 1
                            .Del = 0.0
                            .YTM = 0.0
                            .Sequence = 0
                            ' Prices are stored rounded to 9 decimal places, and Del, YTM and
                            ' Sequence are zeroed on every write.
                            .Price = Round(dApiPrice, 9)
                            .KeyInDate = dtNow
                            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            If bUpdateApi = False Then
                                .Table.Rows.Add(drApi)
                            End If
                            bUpdateApi = False
                        End With
                        ' The row is saved at once, so each stock is written before the next
                        ' spreadsheet row is read.
                        dtaPriceSdf.Update(drApi)

                        ' The provider price from column H is handled like the API row but stored
                        ' under source 9.
                        With drProv
                            .PriceDate = dtOD
                            .qStockCode = sCollateralIssuer
                            .Source = 9
                            .Del = 0.0
                            .YTM = 0.0
                            .Sequence = 0
                            .Price = Round(dProvPrice, 9)
                            .KeyInDate = dtNow
                            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            If bUpdateProv = False Then
                                .Table.Rows.Add(drProv)
                            End If
                            bUpdateProv = False
                        End With
                        dtaPriceSdf.Update(drProv)
                    End If
                    sPrevStockCode = sCollateralIssuer
                    iCount += 1
                Next
                r_sMesg = iCount & " Record Uploaded"
                bRtn = True

            Catch ex As Exception
                ' Any failure returns False with the generic file-data message, and prices already
                ' saved for earlier stocks remain.
                r_sErrMesg = ex.Message
                r_sMesg = "Error : " & sFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            End Try
            Return bRtn
        Else
            r_sMesg = "Price File does not exist. " & sFilePath
            Return bRtn
        End If
    End Function

    ''' <summary>
    ''' The file name is v_sLocaNFile, a space, the date as ddMMyyyy, and .xlsx, so the parameter
    ''' carries both the folder and a file-name stem. The stock code is read from column C and the
    ''' price from column E starting at row 3, only source-1 rows are written, and MTM dates are not
    ''' checked.
    ''' </summary>
    Public Function ImportEqtCYDATRAXlsV2(ByVal v_iCycle As Integer,
                                  ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                  ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim workbook As Workbook = New Workbook
        Dim workbook1 As Workbook = New Workbook
        Dim i, j As Integer

        Dim dtOD As Date = GetBoBizDate(v_iCycle, 0)

        Dim iCount As Integer = 0
        Dim sNextStockCode, sPrevStockCode, sFilePath As String
        Dim bRtn As Boolean = False
        Dim sCollateralIssuer As String
        Dim iNextRow As Integer = 0
        Dim iPreRow As Integer = 0
        Dim iCurrentRow As Integer = 0
        Dim dApiPrice, dProvPrice As Double
        Dim dMtmDate As Date

        Dim bUpdateApi As Boolean = False
        Dim bUpdateProv As Boolean = False


        ' The same override rule applies as in ImportEqtCYDATRAXls: a re-upload date other than
        ' the default or 1-Jan-1900 replaces the business date and turns on update mode.
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> "1-Jan-1900" Then
            dtOD = ov_dtReUploadPriceDate
        End If
        sFilePath = v_sLocaNFile & " " & Format(dtOD, "ddMMyyyy") & ".xlsx"

        r_sMesg = ""

        If File.Exists(sFilePath) Then
            workbook.LoadDocument(sFilePath, DocumentFormat.Xlsx)
            workbook.Options.Culture = System.Globalization.CultureInfo.CurrentCulture
            workbook1.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

            Try
                ' Here COUNTA counts column A and the loop starts at row 3, so lastRow is the last
                ' data row only when column A is filled without gaps from row 1. Two header rows
                ' and 40 data rows give 42, and rows 3 to 42 are read.
                workbook.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
                workbook.Worksheets(0).Calculate()
                Dim lastRow As Integer = workbook.Worksheets(0).Range("Z1").Value.ToString

                workbook1.Worksheets(0).Range("A1:IV2000").CopyFrom(workbook.Worksheets(0).Range("A1:IV2000"), PasteSpecial.Formulas)

                Dim dsApiRes, dsProvRes As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
                Dim dtaPriceSdf As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
                dtaPriceSdf.Connection = GetConnection()
                Dim dsStockSdf As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
                Dim dtaStockSdf As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter

                dtaStockSdf.Connection = GetConnection()
                Dim dsEqtSdf As New dsSDFEquity.aaEqtSecurityPdfDataTable
                Dim dtaEqtSdf As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
                dtaEqtSdf.Connection = GetConnection()

                Dim drApi, drProv As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                Dim dtNow As Date = G_dtSysNow()

                sPrevStockCode = ""
                For i = 3 To lastRow
                    sCollateralIssuer = workbook1.Worksheets(0).Range("C" & i).Value.ToString.Trim
                    ' A non-numeric cell in column E throws and ends the import through the Catch.
                    dApiPrice = CDbl(workbook1.Worksheets(0).Range("E" & i).Value.ToString)

                    ' Duplicate codes directly below the first row of a run are skipped but still
                    ' counted in iCount.
                    If sCollateralIssuer <> sPrevStockCode Then

                        ' The existing source-1 row for this date and code is updated only in
                        ' re-upload mode; otherwise a new row is inserted.
                        If dtOD <> ov_dtReUploadPriceDate Then
                            drApi = dsApiRes.NewaaDORDAVIOPriceSdfRow
                        Else
                            dsApiRes = dtaPriceSdf.GetDataByDateCodeSource(dtOD, sCollateralIssuer, 1)
                            If dsApiRes.Rows.Count = 0 Then
                                drApi = dsApiRes.NewaaDORDAVIOPriceSdfRow
                            Else
                                drApi = dsApiRes(0)
                                bUpdateApi = True
                            End If
                        End If

                        If dtOD <> ov_dtReUploadPriceDate Then
                            drProv = dsProvRes.NewaaDORDAVIOPriceSdfRow
                        Else
                            dsProvRes = dtaPriceSdf.GetDataByDateCodeSource(dtOD, sCollateralIssuer, 9)
                            If dsProvRes.Rows.Count = 0 Then
                                drProv = dsProvRes.NewaaDORDAVIOPriceSdfRow
                            Else
                                drProv = dsProvRes(0)
                                bUpdateProv = True
                            End If
                        End If


                        ' The column E price is stored as source 1, rounded to 9 decimal places,
                        ' and bUpdateApi is cleared for the next stock.
                        With drApi
                            .PriceDate = dtOD
                            .qStockCode = sCollateralIssuer
                            .Source = 1
                            .Del = 0.0
                            .YTM = 0.0
                            .Sequence = 0
                            .Price = Round(dApiPrice, 9)
                            .KeyInDate = dtNow
                            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            If bUpdateApi = False Then
                                .Table.Rows.Add(drApi)
                            End If
                            bUpdateApi = False
                        End With
                        ' The row is saved immediately, so stocks written before a later failure
                        ' stay in the table.
                        dtaPriceSdf.Update(drApi)
                    End If
                    sPrevStockCode = sCollateralIssuer
                    iCount += 1
                Next
                r_sMesg = iCount & " Record Uploaded"
                bRtn = True

            Catch ex As Exception
                ' Any exception returns False with the generic file-data message, and the
                ' library's text goes to r_sErrMesg.
                r_sErrMesg = ex.Message
                r_sMesg = "Error : " & sFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            End Try
            Return bRtn
        Else
            r_sMesg = "Price File does not exist. " & sFilePath
            Return bRtn
        End If
    End Function


#End Region

End Class
End Namespace
