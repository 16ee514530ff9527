' Loads end-of-day market data into the price and currency-rate tables through typed table
' adapters, from a fixed-width price text file and from spreadsheets of currency rates and of
' prices, and runs a stored query keyed on the business date. Each loader starts from GetBoBizDate
' for the cycle. When a re-upload date other than the default or the sentinel date in the code is
' given, that date replaces the business date. Results come back through the ByRef message pair,
' with True returned only when the whole file went through. The spreadsheet loaders read the first
' worksheet with DevExpress and require cell A1 to equal the business date. They take the row
' count from column A, then for each row look up an existing record by date, code and source,
' overwrite it or add a new one, and send it with its own Update call.
Imports DbUil
Imports System.IO
Imports RiskkUtility.IPX
Imports System.ServiceModel.Description
Imports System.ServiceModel
Imports WeknowUdont
Imports ValmeLor
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports System.ServiceModel.Channels

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Imports one fixed-width price text file for the business date, writing each stock line as a
    ''' source 9 price row with yield 1. r_sMesg carries either the upload count or the reason the
    ''' run stopped.
    ''' </summary>
    Public Function ImportPriceTxtDateBidTA(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim v_dtBizDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_iCount As Integer = 0
        Dim v_iFileCount As Integer = 0
        Dim v_srSr As StreamReader
        Dim v_blResult As Boolean = False
        Dim v_sInput As String
        Dim v_sStockcode As String
        Dim v_dPrice As String
        Dim v_sBid As String
        Dim v_dsRate As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim v_ta As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim v_sPathfile As String

        ' A re-upload date replaces the cycle's business date. That date then picks the file name
        ' and, further down, lets rows be overwritten in place instead of always inserted.
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> "1/Jan/1900" Then
            v_dtBizDate = ov_dtReUploadPriceDate
        End If
        ' The file name is ta, then the date as MMddyy, then .txt, joined to the folder with a
        ' backslash.
        v_sPathfile = v_sLocaNFile & "\ta" & Format(v_dtBizDate, "MMddyy") & ".txt"

        r_sMesg = ""
        If Not File.Exists(v_sPathfile) Then
            r_sMesg = "Eqt Price File does not exist. " & v_sPathfile
            ImportPriceTxtDateBidTA = v_blResult
            Exit Function
        End If

        ' A zero-length file is reported with the same message as a missing one, and nothing is
        ' written.
        If FileLen(v_sPathfile) <= 0 Then
            r_sMesg = "Eqt Price File does not exist. " & v_sPathfile
            ImportPriceTxtDateBidTA = v_blResult
            Exit Function
        End If
        v_srSr = File.OpenText(v_sPathfile)
        Do While v_srSr.Peek() <> -1
            v_srSr.ReadLine()
            v_iFileCount += 1
        Loop
        v_srSr.Close()

        v_ta.Connection = GetConnection()

        ' The file is opened again for parsing, and the reader is closed on both the success path
        ' and the error path.
        v_srSr = File.OpenText(v_sPathfile)
        Try
            ' One timestamp is taken for the whole run, so every row from this file shares the
            ' same KeyInDate.
            Dim v_dtSysdatetime As Date = G_dtSysNow()

            Do While v_srSr.Peek() <> -1
                v_sInput = v_srSr.ReadLine()
                ' Lines of ten characters or fewer are skipped, which drops blank and trailing
                ' lines without counting them.
                If Len(v_sInput) > 10 Then
                    ' Fields are fixed-width and Mid is 1-based. The stock code is the first 8
                    ' characters trimmed, the bid is 7 characters from position 125, and the price
                    ' is 7 characters from position 63.
                    v_sStockcode = Trim(Left(v_sInput, 8))
                    v_dPrice = Mid(v_sInput, 156, 7)
                    v_sBid = Mid(v_sInput, 125, 7)
                    v_dPrice = Mid(v_sInput, 63, 7)

                    ' The header line, whose first field reads Code, is skipped.
                    If Not v_sStockcode = "Code" Then
                        ' A dash marks a missing value. A dash price falls back to the bid, and a
                        ' dash bid forces the price to 0 whatever the price field held. For
                        ' example, price "-" with bid "  12.50" stores 12.50.
                        If Trim(Left(v_dPrice, 1)) = "-" Then
                            v_dPrice = v_sBid
                        End If
                        If Trim(Left(v_sBid, 1)) = "-" Then
                            v_dPrice = "0"
                        End If

                        Dim v_newPriceRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                        ' Unless the business date equals the re-upload argument, each line makes
                        ' a new row. When a re-upload date was taken over above, the two match, so
                        ' the existing row for that date, code and source 9 is fetched and
                        ' overwritten, or a new row is made when none exists.
                        If v_dtBizDate <> ov_dtReUploadPriceDate Then
                            v_newPriceRow = v_dsRate.NewaaDORDAVIOPriceSdfRow
                        Else
                            v_dsRate = v_ta.GetDataByDateCodeSource(v_dtBizDate, v_sStockcode, 9)
                            If v_dsRate.Rows.Count = 0 Then
                                v_newPriceRow = v_dsRate.NewaaDORDAVIOPriceSdfRow
                            Else
                                v_newPriceRow = v_dsRate(0)
                            End If
                        End If

                        v_newPriceRow.PriceDate = v_dtBizDate
                        v_newPriceRow.qStockCode = v_sStockcode
                        v_newPriceRow.Source = 9
                        v_newPriceRow.YTM = 1.0000000000000
                        v_newPriceRow.Del = 0.0000000000000
                        v_newPriceRow.Sequence = 0
                        v_newPriceRow.KeyInDate = v_dtSysdatetime
                        ' The user name comes from the WCF security context, so this must run
                        ' inside a service call that has one. When Current is Nothing, the
                        ' property access throws and the catch reports it.
                        v_newPriceRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' CDbl throws on a trimmed field that is not a number, which ends the run
                        ' in the catch. Rows already sent by earlier Update calls are not undone
                        ' here.
                        v_newPriceRow.Price = CDbl(Trim(v_dPrice))
                        ' A fetched row is already attached to its table. Only a new, detached row
                        ' has to be added before Update can insert it.
                        If v_newPriceRow.RowState = DataRowState.Detached Then
                            v_newPriceRow.Table.Rows.Add(v_newPriceRow)
                        End If
                        v_ta.Update(v_newPriceRow)

                        v_iCount += 1
                    End If
                End If
            Loop
            ' The count covers only lines actually written, not the header or skipped short lines.
            r_sMesg = CStr(v_iCount) & " Record Uploaded"
            v_blResult = True
            v_srSr.Close()

        Catch ex As Exception
            v_srSr.Close()

            ' The exception text goes to r_sErrMesg, while r_sMesg gets general advice plus the
            ' file path, and the result stays False.
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sPathfile & " The error is normally due to the data in the file. Please check on the data of the file or " &
                                                   "redownload the file and try again."
        End Try

        ImportPriceTxtDateBidTA = v_blResult
    End Function

    Public Function UpdateIssueSize2Sec(ByVal v_iCycle As Integer,
                                          ByVal v_sLocaNFile As String,
                                          ByVal v_iProcess As Integer,
                                          ByRef r_sMesg As String,
                                          ByRef r_sErrMesg As String,
                                          Optional ByVal ov_dtReUploadPriceDate As Date = Nothing,
                                          Optional ByVal ov_sChoice As String = "") As Boolean

        Dim v_dtBizDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_blResult As Boolean = False

        Try
            Dim v_ta As New dsSDFSODEODTableAdapters.sp_UpdateIssueSize2aaDORDAVIOSecuritySdfTableAdapter
            v_ta.Connection = GetConnection()
            ' Runs the adapter's query with the cycle's business date only. True means GetData
            ' raised no exception.
            v_ta.GetData(v_dtBizDate)
            r_sMesg = "aaDORDAVIOSecuritySdf Issue Size Updated"
            v_blResult = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
        End Try
        UpdateIssueSize2Sec = v_blResult
    End Function

    ''' <summary>
    ''' Loads currency bid and ask rates from the first worksheet of an xls or xlsx file, one
    ''' currency pair per row, inserting or overwriting the matching rate row. A zero or negative
    ''' rate on any row stops the run at that row.
    ''' </summary>
    Public Function ImportCcyXls(ByVal v_iCycle As Integer,
                                 ByVal v_sLocaNFile As String,
                                 ByVal v_iProcess As Integer,
                                 ByRef r_sMesg As String,
                                 ByRef r_sErrMesg As String,
                                 Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim v_dtBizDate As Date = GetBoBizDate(v_iCycle, 0)

        Dim v_iRow, v_iExcelCount As Integer
        Dim v_iCount As Integer
        Dim v_dtCcyDate As Date
        Dim v_sCcyCode1, v_sCcyCode2 As String
        Dim v_iSource As Integer
        Dim v_blResult As Boolean = False

        r_sMesg = ""
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> "1-Jan-1900" Then
            v_dtBizDate = ov_dtReUploadPriceDate
        End If

        Dim v_oWBook As New Workbook

        ' Only a name ending in lowercase xlsx is opened as Xlsx, and any other name is opened as
        ' Xls. Loading sits outside the Try, so a missing or unreadable file raises to the caller
        ' instead of filling r_sMesg.
        If Right(v_sLocaNFile, 4) = "xlsx" Then
            v_oWBook.LoadDocument(v_sLocaNFile, DocumentFormat.Xlsx)
        Else
            v_oWBook.LoadDocument(v_sLocaNFile, DocumentFormat.Xls)
        End If

            ' The culture is set before any cell is turned into text, so the A1 date and the date
            ' cells below are read with the server's current culture.
            v_oWBook.Options.Culture = Globalization.CultureInfo.CurrentCulture
            Try
            ' The text of A1 is converted to a date for this comparison and must equal the
            ' business date. On a mismatch nothing is written and False is returned. v_iProcess 0
            ' gives an error text, 1 gives a skip text, and any other value leaves the message
            ' empty.
            If v_dtBizDate <> v_oWBook.Worksheets(0).Range("A1").Value.ToString Then
                If v_iProcess = 0 Then
                    r_sMesg = "Error in processing " & Trim(v_sLocaNFile) & ". Price Date is not equal to Biz Date. "
                End If
                If v_iProcess = 1 Then
                    r_sMesg = Trim(v_sLocaNFile) & " Process Skip! Price Date is not equal to Biz Date."
                End If
                ImportCcyXls = False
                Exit Function
            End If

            Dim v_dsCurr As New dsSDFRateRef.aaDORDAVIOCurrencyRateSdfDataTable
            Dim v_taCurr As New dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyRateSdfTableAdapter
            Dim v_newCurrRow As dsSDFRateRef.aaDORDAVIOCurrencyRateSdfRow
            Dim v_dtSysdatetime As Date = G_dtSysNow()

            v_taCurr.Connection = GetConnection()
            ' COUNTA over column A is written to spare cell Z1 and calculated to get the row
            ' count, so rows must run from row 1 without gaps. For example, with A1 to A4 and A6
            ' filled the count is 5, row 5 is read as blank and CDate fails.
            v_oWBook.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            v_oWBook.Worksheets(0).Calculate()
            v_iExcelCount = CInt(v_oWBook.Worksheets(0).Range("Z1").Value.ToString)


            ' Row 1 is a data row as well, and its date is the one checked against the business
            ' date above.
            For v_iRow = 1 To v_iExcelCount

                v_dtCcyDate = CDate(v_oWBook.Worksheets(0).Range("A" & CStr(v_iRow)).Value.ToString)
                v_sCcyCode1 = Trim(v_oWBook.Worksheets(0).Range("B" & CStr(v_iRow)).Value.ToString)
                v_sCcyCode2 = Trim(v_oWBook.Worksheets(0).Range("C" & CStr(v_iRow)).Value.ToString)

                ' Each rate is rounded to 9 places before the check, so a bid of 0.0000000004
                ' rounds to 0 and aborts. Rows before it have already been updated, and the
                ' message starts with the 0| prefix.
                If Math.Round(CDbl(v_oWBook.Worksheets(0).Range("D" & CStr(v_iRow)).Value.ToString), 9) <= 0.0000000000000 Then
                    r_sMesg = "0|Abort! Bid Currency Rate is less than or equal to zero."
                    ImportCcyXls = v_blResult
                    Exit Function
                End If
                If Math.Round(CDbl(v_oWBook.Worksheets(0).Range("E" & CStr(v_iRow)).Value.ToString), 9) <= 0.0000000000000 Then
                    r_sMesg = "0|Abort! Ask Currency Rate is less than or equal to zero."
                    ImportCcyXls = v_blResult
                    Exit Function
                End If

                ' A blank source in column G defaults to source 1; otherwise G must hold an
                ' integer.
                If CStr(v_oWBook.Worksheets(0).Range("G" & CStr(v_iRow)).Value.ToString) = "" Then
                    v_iSource = 1
                Else
                    v_iSource = CInt(v_oWBook.Worksheets(0).Range("G" & CStr(v_iRow)).Value.ToString)
                End If

                ' The existing rate is looked up by the row's date, both currency codes and the
                ' source, so loading the same file again overwrites rows instead of duplicating
                ' them.
                v_dsCurr = v_taCurr.GetDataByDateCommPrice_Source(CDate(v_oWBook.Worksheets(0).Range("A" & CStr(v_iRow)).Value.ToString), v_sCcyCode1, v_sCcyCode2, CShort(v_iSource))

                If v_dsCurr.Rows.Count = 0 Then
                    v_newCurrRow = v_dsCurr.NewaaDORDAVIOCurrencyRateSdfRow
                Else
                    v_newCurrRow = v_dsCurr(0)
                End If

                With v_newCurrRow

                    .CurrencyDate = v_dtCcyDate
                    .qCommodityCurrID = v_sCcyCode1
                    .qPriceCurrID = v_sCcyCode2
                    ' Buy takes the bid from D and sell takes the ask from E, both rounded to 9
                    ' places as in the checks above.
                    .BuyRate = Math.Round(CDbl(v_oWBook.Worksheets(0).Range("D" & CStr(v_iRow)).Value.ToString), 9)
                    .SellRate = Math.Round(CDbl(v_oWBook.Worksheets(0).Range("E" & CStr(v_iRow)).Value.ToString), 9)
                    .FXSource = CShort(v_iSource)
                    ' CalcType comes from column F and must convert to a Short, or the row fails
                    ' into the catch.
                    .CalcType = CShort(v_oWBook.Worksheets(0).Range("F" & CStr(v_iRow)).Value.ToString)
                    .KeyInDate = v_dtSysdatetime
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    ' NewaaDORDAVIOCurrencyRateSdfRow does not attach the row, so the count is still 0
                    ' here for a new row, and only that row is added.
                    If v_dsCurr.Rows.Count = 0 Then
                        .Table.Rows.Add(v_newCurrRow)
                    End If
                End With
                ' Each row is sent by its own Update call, so rows handled before a later failure
                ' have already been sent to the database.
                v_taCurr.Update(v_newCurrRow)
                v_iCount += 1

            Next v_iRow

            r_sMesg = CStr(v_iCount) & " Record Uploaded"
            v_blResult = True
        Catch ex As Exception
            ' v_iRow holds the row being processed when the exception arose. It is 0 when the
            ' failure came before the loop, for example when A1 cannot be read as a date.
            r_sMesg = "Error : " & v_sLocaNFile & " The error is normally due to the data in the file. Please check on the data of the file and also " &
                                                 "please investigate row " & CStr(v_iRow)
            r_sErrMesg = ex.Message
            ImportCcyXls = v_blResult
            Exit Function
        End Try

        ImportCcyXls = v_blResult
    End Function
    ''' <summary>
    ''' Returns exactly the result and messages of ImportCcyXls for the same arguments.
    ''' </summary>
    Public Function ImportCcyXlsVCAM(ByVal v_iCycle As Integer,
                                 ByVal v_sLocaNFile As String,
                                 ByVal v_iProcess As Integer,
                                 ByRef r_sMesg As String,
                                 ByRef r_sErrMesg As String,
                                 Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim v_dtBizDate As Date = GetBoBizDate(v_iCycle, 0)

        ' The custodian's currency workbook carries the layout ImportCcyXls reads (date, currency
        ' pair, bid, ask, calculation type, source), so it is loaded the same way, for the re-upload
        ' date when one is given.
        ImportCcyXlsVCAM = ImportCcyXls(v_iCycle, v_sLocaNFile, v_iProcess, r_sMesg, r_sErrMesg, ov_dtReUploadPriceDate)
    End Function

    ''' <summary>
    ''' Loads prices from the first worksheet of an xls or xlsx file. Columns are A date, B code, C
    ''' price, D source and F yield. Each row is always looked up by date, code and source and
    ''' either overwritten or inserted new.
    ''' </summary>
    Public Function ImportPriceXlsUpdate(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal v_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim v_dtBizDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_iRow, v_iExcelCount As Integer
        Dim v_dtPriceDate As Date
        Dim v_sStockCode As String
        Dim v_iPriceSource As Short
        Dim v_blResult As Boolean = False
        r_sMesg = ""
        If v_dtReUploadPriceDate <> Nothing And v_dtReUploadPriceDate <> "1-Jan-1900" Then
            v_dtBizDate = v_dtReUploadPriceDate
        End If


        Dim v_oWBook As New Workbook

        If Right(v_sLocaNFile, 4) = "xlsx" Then
            v_oWBook.LoadDocument(v_sLocaNFile, DocumentFormat.Xlsx)
        Else
            v_oWBook.LoadDocument(v_sLocaNFile, DocumentFormat.Xls)
        End If

            v_oWBook.Options.Culture = Globalization.CultureInfo.CurrentCulture
            Try
            ' As in ImportCcyXls, A1 must equal the business date; here the skip text for
            ' v_iProcess 1 puts the file name last.
            If v_dtBizDate <> v_oWBook.Worksheets(0).Range("A1").Value.ToString Then
                If v_iProcess = 0 Then
                    r_sMesg = "Error in processing " & Trim(v_sLocaNFile) & ". Price Date is not equal to Biz Date. "
                End If
                If v_iProcess = 1 Then
                    r_sMesg = " Process Skip! Price Date is not equal to Biz Date." & Trim(v_sLocaNFile)
                End If
                ImportPriceXlsUpdate = v_blResult
                Exit Function
            End If

            Dim v_dsSDF As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim v_taSDF As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
            v_taSDF.Connection = GetConnection()

            Dim v_dtSysDateTime As Date = G_dtSysNow()

            v_oWBook.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            v_oWBook.Worksheets(0).Calculate()
            v_iExcelCount = CInt(v_oWBook.Worksheets(0).Range("Z1").Value.ToString)

            Dim v_newPriceRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow

            For v_iRow = 1 To v_iExcelCount
                v_dtPriceDate = CDate(v_oWBook.Worksheets(0).Range("A" & CStr(v_iRow)).Value.ToString)
                ' The lookup key uses ReadStockCode's result, while the stored qStockCode below is
                ' the trimmed column B text. The two agree only when ReadStockCode returns that
                ' same trimmed text.
                v_sStockCode = ReadStockCode(v_oWBook.Worksheets(0).Range("B" & CStr(v_iRow)).Value.ToString)
                v_iPriceSource = CShort(v_oWBook.Worksheets(0).Range("D" & CStr(v_iRow)).Value.ToString)

                v_dsSDF = v_taSDF.GetDataByDateCodeSource(v_dtPriceDate, v_sStockCode, v_iPriceSource)
                If v_dsSDF.Rows.Count = 0 Then
                    v_newPriceRow = v_dsSDF.NewaaDORDAVIOPriceSdfRow
                Else
                    v_newPriceRow = v_dsSDF(0)
                End If

                With v_newPriceRow
                    .PriceDate = CDate(v_oWBook.Worksheets(0).Range("A" & CStr(v_iRow)).Value.ToString)
                    .qStockCode = Trim(v_oWBook.Worksheets(0).Range("B" & CStr(v_iRow)).Value.ToString)
                    .Source = CShort(v_oWBook.Worksheets(0).Range("D" & CStr(v_iRow)).Value.ToString)
                    ' Price and yield are rounded to 9 places, and Del and Sequence are reset to 0
                    ' on both new and overwritten rows.
                    .Price = Math.Round(CDbl(v_oWBook.Worksheets(0).Range("C" & CStr(v_iRow)).Value.ToString), 9)
                    .YTM = Math.Round(CDbl(v_oWBook.Worksheets(0).Range("F" & CStr(v_iRow)).Value.ToString), 9)
                    .Del = 0.0000000000000
                    .Sequence = 0
                    .KeyInDate = v_dtSysDateTime
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    If v_dsSDF.Rows.Count = 0 Then
                        .Table.Rows.Add(v_newPriceRow)
                    End If
                End With
                v_taSDF.Update(v_newPriceRow)
            Next v_iRow

            v_blResult = True
            ' The reported count is the COUNTA total. It matches the rows written because any
            ' failing row ends the run in the catch.
            r_sMesg = CStr(v_iExcelCount) & " Record Uploaded"
        Catch ex As Exception
            ' On error both messages name the file and the row, and the exception text is not
            ' kept. Exit Function leaves the Boolean result at its default of False.
            r_sMesg = "Error : " & v_sLocaNFile & " The error is normally due to the data in the file. Please check on the data of the file and also please investigate row " & CStr(v_iRow)
            r_sErrMesg = "Error : " & v_sLocaNFile & " Please investigate row " & CStr(v_iRow)
            Exit Function
        End Try

        ImportPriceXlsUpdate = v_blResult
    End Function

    ''' <summary>
    ''' Loads prices with the same columns as ImportPriceXlsUpdate, but whether a row is looked up
    ''' first depends on the cycle and the re-upload date.
    ''' </summary>
    Public Function ImportPriceXls(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim v_dtBizDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_iRow, v_iExcelCount As Integer
        Dim v_sStockCode As String
        Dim v_dtPriceDate As Date
        Dim v_iPriceSource As Short
        Dim v_blResult As Boolean = False
        r_sMesg = ""
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> "1-Jan-1900" Then
            v_dtBizDate = ov_dtReUploadPriceDate
        End If

        Dim v_oWBook As New Workbook

        If Right(v_sLocaNFile, 4) = "xlsx" Then
            v_oWBook.LoadDocument(v_sLocaNFile, DocumentFormat.Xlsx)
        Else
            v_oWBook.LoadDocument(v_sLocaNFile, DocumentFormat.Xls)
        End If

            v_oWBook.Options.Culture = Globalization.CultureInfo.CurrentCulture
            Try
            If v_dtBizDate <> v_oWBook.Worksheets(0).Range("A1").Value.ToString Then
                If v_iProcess = 0 Then
                    r_sMesg = "Error in processing " & Trim(v_sLocaNFile) & ". Price Date is not equal to Biz Date. "
                End If
                If v_iProcess = 1 Then
                    r_sMesg = Trim(v_sLocaNFile) & " Process Skip! Price Date is not equal to Biz Date."
                End If
                ImportPriceXls = v_blResult
                Exit Function
            End If

            Dim v_dsSDF As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim v_taSDF As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            Dim v_dtSysDateTime As Date = G_dtSysNow()
            v_taSDF.Connection = GetConnection()

            v_oWBook.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            v_oWBook.Worksheets(0).Calculate()
            v_iExcelCount = CInt(v_oWBook.Worksheets(0).Range("Z1").Value.ToString)

            For v_iRow = 1 To v_iExcelCount
                v_dtPriceDate = CDate(v_oWBook.Worksheets(0).Range("A" & CStr(v_iRow)).Value.ToString)
                v_sStockCode = ReadStockCode(v_oWBook.Worksheets(0).Range("B" & CStr(v_iRow)).Value.ToString)
                v_iPriceSource = CShort(v_oWBook.Worksheets(0).Range("D" & CStr(v_iRow)).Value.ToString)

                Dim v_newPriceRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                ' Only cycle 0 with the re-upload date exactly at the sentinel skips the lookup,
                ' building every row new so that each one is inserted. With the default date, or
                ' on any other cycle, the existing row for date, code and source is fetched and
                ' overwritten when found.
                If v_iCycle = 0 And ov_dtReUploadPriceDate = "1-Jan-1900" Then
                    v_newPriceRow = v_dsSDF.NewaaDORDAVIOPriceSdfRow
                Else
                    v_dsSDF = v_taSDF.GetDataByDateCodeSource(v_dtPriceDate, v_sStockCode, v_iPriceSource)
                    If v_dsSDF.Rows.Count = 0 Then
                        v_newPriceRow = v_dsSDF.NewaaDORDAVIOPriceSdfRow
                    Else
                        v_newPriceRow = v_dsSDF(0)
                    End If
                End If

                With v_newPriceRow
                    .PriceDate = CDate(v_oWBook.Worksheets(0).Range("A" & CStr(v_iRow)).Value.ToString)
                    ' Unlike ImportPriceXlsUpdate, the stored code here is the ReadStockCode
                    ' result, the same value used for the lookup.
                    .qStockCode = v_sStockCode
                    .Del = 0.0000000000000
                    .Source = CShort(v_oWBook.Worksheets(0).Range("D" & CStr(v_iRow)).Value.ToString)
                    .Price = Math.Round(CDbl(v_oWBook.Worksheets(0).Range("C" & CStr(v_iRow)).Value.ToString), 9)
                    .YTM = Math.Round(CDbl(v_oWBook.Worksheets(0).Range("F" & CStr(v_iRow)).Value.ToString), 9)
                    .Sequence = 0
                    .KeyInDate = v_dtSysDateTime
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    ' On cycle 1 only rows that were not found are added. On the other cycles the
                    ' row is added unless it is already attached to its table.
                    If v_iCycle = 1 Then
                        If v_dsSDF.Rows.Count = 0 Then
                            .Table.Rows.Add(v_newPriceRow)
                        End If
                    Else
                        If .RowState = DataRowState.Detached Then .Table.Rows.Add(v_newPriceRow)
                    End If
                End With
                v_taSDF.Update(v_newPriceRow)
            Next v_iRow
            v_blResult = True
            ' The reported count is the COUNTA total of column A, reached only when every row was
            ' updated.
            r_sMesg = CStr(v_iExcelCount) & " Record Uploaded"
        Catch ex As Exception
            ' Only r_sMesg is set on error. r_sErrMesg keeps whatever the caller passed in, and
            ' the result stays False.
            r_sMesg = "Error : " & v_sLocaNFile & " The error is normally due to the data in the file. Please check on the data of the file and also please investigate row " & CStr(v_iRow)
        End Try
        ImportPriceXls = v_blResult
    End Function

End Class
End Namespace
