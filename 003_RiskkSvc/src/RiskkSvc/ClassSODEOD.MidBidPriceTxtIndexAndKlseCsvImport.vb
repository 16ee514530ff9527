' Imports end-of-day prices and index values for a cycle's business date, or for a re-upload date
' if one is given, into the price, index and issue-size tables. The two text importers read the
' same fixed-width .mbk file: one stores a bid/ask average under Source 2 and the other stores the
' bid under Source 9. UploadIndex reads index values from a spreadsheet, and ImportBnXls reads a
' KLSE CSV that feeds issue sizes, Source 1 prices and, on request, Source 2 and Source 9 prices.
' Each importer resolves the date, builds and checks the file name, then inserts or updates one
' row per line and writes each row with its own adapter Update. As a result, rows written before a
' failure stay in the database even though the method returns False.
Imports RiskkSvc.FendarenEnum
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports DevExpress.Docs
Imports System.Reflection

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Stores one Source 2 price per stock line of the hg .mbk file for the price date and returns
    ''' True with a count in r_sMesg. On any exception it closes the reader, fills both messages and
    ''' returns False. Lines already written are not rolled back.
    ''' </summary>
    Public Function ImportPriceTxtDateMid(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        ' Counts the lines actually written, so lines skipped for being too short are not counted.
        ' An Integer starts at 0.
        Dim iCmd As Integer
        Dim sFileN As String
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim iLen As Integer = 0
        Dim sRowTextData As String
        Dim FileReader As System.IO.StreamReader
        Dim bExec As Boolean = False
        Dim sStockCode As String
        Dim sBidPrice, sAskPrice, sMidPrice As String

        ' New rows are created from this table when inserting. In re-upload mode it is replaced by
        ' the rows the adapter fetches for each stock.
        Dim taA As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim ta1 As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter


        r_sMesg = ""
        ' Any re-upload date given, other than 1 Jan 1900, replaces the business date, both in the file
        ' name and in every row written.
        If ov_dtReUploadPriceDate <> Nothing AndAlso ov_dtReUploadPriceDate <> CDate("1/Jan/1900") Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The name is the folder, then "hg", then the price date as two-digit month, day and year,
        ' then ".mbk". A re-upload date therefore picks a different file.
        sFileN = v_sLocaNFile & "\hg" & Format(dtPriceDate, "MMddyy") & ".mbk"
        If System.IO.File.Exists(sFileN) = False Then
            r_sMesg = "Error in processing " & Trim(sFileN) & ". Price File missing. "
            Return bExec
        End If

        ' A zero-length file gets the same "missing" message as an absent one, so the caller
        ' cannot tell the two apart.
        If FileLen(sFileN) <= 0 Then
            r_sMesg = "Error in processing " & Trim(sFileN) & ". Price File missing. "
            Return bExec
        End If

        FileReader = System.IO.File.OpenText(sFileN)
        Do While (FileReader.Peek <> -1)
            FileReader.ReadLine()
            iLen = iLen + 1
        Loop

        FileReader.Close()


        ' The connection is set before the reading loop because every line calls Update on this
        ' adapter.
        ta1.Connection = GetConnection()
        FileReader = System.IO.File.OpenText(sFileN)

        Try
            ' The time is read once, so every row from this file gets the same KeyInDate.
            Dim dtSysNow As Date = G_dtSysNow()

            Do While (FileReader.Peek <> -1)
                sRowTextData = FileReader.ReadLine()

                ' Lines of 10 characters or fewer, blank lines included, are skipped and not
                ' counted.
                If Len(sRowTextData) <= 10 Then
                    Continue Do
                End If

                ' Columns are fixed-width and 1-based: characters 1–8 hold the code, 63–69 the
                ' bid, 71–77 the ask and 92–98 the mid. If a line is too short for a price column,
                ' Mid returns an empty string and CDbl fails on it.
                sStockCode = Trim(Microsoft.VisualBasic.Left(sRowTextData, 8))
                sBidPrice = Mid(sRowTextData, 63, 7)
                sAskPrice = Mid(sRowTextData, 71, 7)
                sMidPrice = Mid(sRowTextData, 92, 7)

                Dim r1 As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                ' With no re-upload date, dtPriceDate is the business date and differs from the
                ' default, so a new row is always inserted. Only when the re-upload date became
                ' the price date is the existing Source 2 row for that date and code fetched and
                ' overwritten.
                If dtPriceDate <> ov_dtReUploadPriceDate Then
                    r1 = taA.NewaaDORDAVIOPriceSdfRow
                Else
                    taA = ta1.GetDataByDateCodeSource(dtPriceDate, sStockCode, 2)
                    If taA.Rows.Count = 0 Then
                        r1 = taA.NewaaDORDAVIOPriceSdfRow
                    Else
                        r1 = taA.Item(0)
                    End If
                End If

                With r1
                    .PriceDate = dtPriceDate
                    .qStockCode = sStockCode
                    .Source = 2
                    .YTM = 1
                    .Del = 0
                    .Sequence = 0
                    .KeyInDate = dtSysNow
                    ' The user name comes from the WCF security context of the current call, so
                    ' this code must run inside a service operation that carries one.
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    ' The price is the bid/ask midpoint rounded to 4 places. For example, a bid of
                    ' 1.2000 and an ask of 1.3000 give 1.25.
                    .Price = Math.Round((CDbl(sBidPrice) + CDbl(sAskPrice)) / 2, 4)

                    ' If the bid, the ask or the average is zero, the product is zero and the
                    ' file's mid column is used instead. For example, a bid of 0 with an ask of
                    ' 1.30 stores the mid value, not 0.65.
                    If .Price * CDbl(sBidPrice) * CDbl(sAskPrice) = 0 Then
                        .Price = Math.Round(CDbl(sMidPrice), 9)
                    End If

                    ' A fetched row is already attached, while a new row must be added to its
                    ' table before Update will insert it.
                    If r1.RowState = DataRowState.Detached Then
                        .Table.Rows.Add(r1)
                    End If
                End With
                ' Each row is sent on its own, so it is written as soon as its line is processed.
                ta1.Update(r1)

                iCmd = iCmd + 1
            Loop
            r_sMesg = iCmd & " Record Uploaded"
            bExec = True
            FileReader.Close()
        Catch ex As Exception
            FileReader.Close()
            r_sMesg = "Error : " & sFileN & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            r_sErrMesg = ex.Message
        End Try
        Return bExec
    End Function
    ''' <summary>
    ''' Stores the bid column of the same hg .mbk file as a Source 9 price. Its flow, re-upload
    ''' lookup and error handling match ImportPriceTxtDateMid.
    ''' </summary>
    Public Function ImportPriceTxtDateBid(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim iCmd As Integer
        Dim sFileN As String
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim iLen As Integer = 0
        Dim sRowTextData As String
        Dim FileReader As System.IO.StreamReader
        Dim bExec As Boolean = False
        Dim sStockCode As String
        Dim sPrice As String

        Dim taA As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim ta1 As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter


        r_sMesg = ""
        If ov_dtReUploadPriceDate <> Nothing AndAlso ov_dtReUploadPriceDate <> CDate("1/Jan/1900") Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        sFileN = v_sLocaNFile & "\hg" & Format(dtPriceDate, "MMddyy") & ".mbk"
        If System.IO.File.Exists(sFileN) = False Then
            r_sMesg = "Error in processing " & Trim(sFileN) & ". Price File missing. "
            Return bExec
        End If

        If FileLen(sFileN) <= 0 Then
            r_sMesg = "Error in processing " & Trim(sFileN) & ". Price File missing. "
            Return bExec
        End If

        FileReader = System.IO.File.OpenText(sFileN)
        Do While (FileReader.Peek <> -1)
            FileReader.ReadLine()
            iLen = iLen + 1
        Loop

        FileReader.Close()


        ta1.Connection = GetConnection()
        FileReader = System.IO.File.OpenText(sFileN)

        Try
            Dim dtSysNow As Date = G_dtSysNow()

            Do While (FileReader.Peek <> -1)
                sRowTextData = FileReader.ReadLine()

                If Len(sRowTextData) <= 10 Then
                    Continue Do
                End If

                sStockCode = Trim(Microsoft.VisualBasic.Left(sRowTextData, 8))
                ' Only the seven bid characters at position 63 are read. The value is trimmed and
                ' stored without rounding.
                sPrice = Mid(sRowTextData, 63, 7)

                Dim r1 As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                If dtPriceDate <> ov_dtReUploadPriceDate Then
                    r1 = taA.NewaaDORDAVIOPriceSdfRow
                Else
                    ' In re-upload mode the lookup uses Source 9, so it finds only rows this
                    ' method wrote and leaves the Source 2 rows alone.
                    taA = ta1.GetDataByDateCodeSource(dtPriceDate, sStockCode, 9)
                    If taA.Rows.Count = 0 Then
                        r1 = taA.NewaaDORDAVIOPriceSdfRow
                    Else
                        r1 = taA.Item(0)
                    End If
                End If

                With r1
                    .PriceDate = dtPriceDate
                    .qStockCode = sStockCode
                    .Source = 9
                    .YTM = 1
                    .Del = 0
                    .Sequence = 0
                    .KeyInDate = dtSysNow
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    ' CDbl parses the text with the current culture. A blank or non-numeric field
                    ' raises an error, which ends the import at that line.
                    .Price = CDbl(Trim(sPrice))

                    If r1.RowState = DataRowState.Detached Then
                        .Table.Rows.Add(r1)
                    End If
                End With
                ' Rows already sent stay written even if a later line fails.
                ta1.Update(r1)

                iCmd = iCmd + 1
            Loop
            r_sMesg = iCmd & " Record Uploaded"
            bExec = True
            FileReader.Close()
        Catch ex As Exception
            FileReader.Close()
            r_sMesg = "Error : " & sFileN & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            r_sErrMesg = ex.Message
        End Try
        Return bExec
    End Function

    ''' <summary>
    ''' Loads index values from a spreadsheet into BoDORDAVIOIndexTrn for the price date.
    ''' </summary>
    Public Function UploadIndex(ByRef r_sMesg As String, ByRef r_sErrMesg As String, v_iProcess As Integer, v_sPath As String, v_iCycle As Integer, ov_dtReUploadPriceDate As Date) As Boolean
        'EodLty_BO, EodsLty_BO
        'EodPriceUpload
        Dim i, iRecordCount As Integer
        ' Counts the rows sent to the database, which feeds the "Record Uploaded" message.
        Dim iCnt As Integer
        Dim wbSCB As New DevExpress.Spreadsheet.Workbook() 'require DocsDll
        Dim sIndexCode As String

        ' A Date can never be Nothing, so the IsNothing test below always passes. Callers that
        ' want the business date must pass 1 Jan 1900.
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim bExec As Boolean = False

        If Not IsNothing(ov_dtReUploadPriceDate) And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        Dim sPriceFile As String = Nothing

        ' The file name is kept only if the path ends in "Index.xls" or "Index.xlsx". Any other
        ' path leaves sPriceFile as Nothing, which File.Exists reports as missing.
        If Right(v_sPath, 9) = "Index.xls" Then
            sPriceFile = Microsoft.VisualBasic.Left(v_sPath, Len(v_sPath) - 9) & "Index.xls"
        End If

        If Right(v_sPath, 10) = "Index.xlsx" Then
            sPriceFile = Microsoft.VisualBasic.Left(v_sPath, Len(v_sPath) - 10) & "Index.xlsx"
        End If

        r_sMesg = ""

        If System.IO.File.Exists(sPriceFile) = False Then
            ' Process 0 reports a missing file as an error in both messages. Process 1 only sets
            ' r_sMesg with a skip notice, and any other value leaves both messages empty.
            If v_iProcess = 0 Then
                r_sMesg = "Index Price File does not exist. " & sPriceFile
            End If

            If v_iProcess = 1 Then
                r_sMesg = " Process Skip! Price Date is not equal to Biz Date. " & sPriceFile
            End If

            If v_iProcess = 0 Then
                r_sErrMesg = r_sMesg
            End If
            Return bExec
        End If
        ' The extension decides whether the workbook is opened as Xlsx or as legacy Xls.
        If Right(sPriceFile, 4) = "xlsx" Then
            wbSCB.LoadDocument(sPriceFile, DevExpress.Spreadsheet.DocumentFormat.Xlsx)
        Else
            wbSCB.LoadDocument(sPriceFile, DevExpress.Spreadsheet.DocumentFormat.Xls)
        End If

        ' The current culture is applied so that cell text converts the same way as the CDate and
        ' CDbl calls below.
        wbSCB.Options.Culture = System.Globalization.CultureInfo.CurrentCulture
        ' A COUNTA formula written into Z1 of the first sheet counts the non-empty cells in column
        ' A. The loop assumes these rows run without gaps from row 1.
        wbSCB.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"

        wbSCB.Worksheets(0).Calculate()
        iRecordCount = CInt(wbSCB.Worksheets(0).Range("Z1").Value.ToString)

        ' An empty sheet sets only the error message and leaves r_sMesg empty.
        If iRecordCount = 0 Then
            r_sErrMesg = "Blank index file provided. "
            Return bExec
        End If

        ' A1 must hold the price date. This check sits outside the Try, so text that CDate cannot
        ' parse raises to the caller.
        If CDate(wbSCB.Worksheets(0).Range("A1").Value.ToString) <> dtPriceDate Then
            r_sMesg = "Price Date is not equal to Biz Date. " & sPriceFile
            r_sErrMesg = r_sMesg
            Return bExec
        End If

        Try

            Dim ds1 As dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
            Dim r1 As dsSDFRateRef.BoDORDAVIOIndexTrnRow
            Dim ta1 As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter

            ds1 = New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
            ' Row 1 is read as data too, so its B and C cells must hold an index code and value
            ' along with the date in A1.
            ta1.Connection = GetConnection()

            'Insert The record
            For i = 1 To iRecordCount
                sIndexCode = wbSCB.Worksheets(0).Range("B" & i).Value.ToString

                ' The lookup uses the same date for both ends of the range, so it returns only
                ' that day's rows for the code. This makes a rerun update rows in place instead of
                ' adding duplicates.
                ds1 = ta1.GetDataByCommonCriteria(dtPriceDate, dtPriceDate, sIndexCode)

                If ds1.Rows.Count = 0 Then
                    r1 = ds1.NewBoDORDAVIOIndexTrnRow
                Else
                    r1 = ds1.Item(0)
                End If

                With r1
                    .ValueDate = dtPriceDate
                    .qIndexBenchmark = sIndexCode
                    ' The index value from column C is rounded to 9 places, and Weight is always
                    ' reset to 0.
                    .Indices = Math.Round(CDbl(wbSCB.Worksheets(0).Range("C" & i).Value.ToString), 9)
                    .Weight = 0.0
                    If r1.RowState = DataRowState.Detached Then
                        .Table.Rows.Add(r1)
                    End If
                End With
                ' Each row is written on its own, so rows before a failing one remain stored.
                ta1.Update(r1)
                iCnt += 1
            Next

            bExec = True
            r_sMesg = iCnt & " Record Uploaded"

        Catch ex As Exception
            ' On failure only r_sErrMesg is set. r_sMesg stays empty and the method returns False.
            r_sErrMesg = ex.Message

        End Try

        Return bExec
    End Function

    Public Function ImportBnXls(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                ByRef r_sMesg As String, ByRef r_sErrMesg As String,
                                Optional ByVal ov_dtReUploadPriceDate As Date = Nothing,
                                Optional ByVal ov_sChoice As String = "") As Boolean
        'QzMN FOR CDS
        Dim wbSCB As New DevExpress.Spreadsheet.Workbook() 'require DocsDll
        Dim i, iRecordCount As Integer
        Dim iCnt As Integer
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim sPriceFile, sStockCode As String
        Dim bExec As Boolean = False
        ' These are declared as Double, so the cell text is converted when assigned. Non-numeric
        ' text raises an error inside the loop.
        Dim sAskPrice, sBidPrice, sMidPrice, dLocalIssSize As Double
        Dim bOnetime As Boolean = False

        If ov_dtReUploadPriceDate <> Nothing AndAlso ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The name is the folder, then "KLSE", then the price date as two-digit year, month and
        ' day, then ".CSV".
        sPriceFile = v_sLocaNFile & "\KLSE" & Format(dtPriceDate, "yyMMdd") & ".CSV"
        r_sMesg = ""

        If System.IO.File.Exists(sPriceFile) = False Then
            r_sMesg = "Eqt Price File does not exist. " & sPriceFile
            Return bExec
        End If

        ' Loading happens before the Try, so a file that cannot be parsed raises to the caller
        ' rather than filling the messages.
        wbSCB.LoadDocument(sPriceFile, DevExpress.Spreadsheet.DocumentFormat.Csv)
        wbSCB.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        Try
            ' The flag is set and never cleared, so the issue-size block runs for every stock row.
            bOnetime = True

            ' The count covers non-empty cells in column A, header included. Because the loop
            ' starts at row 2, a count of N processes rows 2 to N.
            wbSCB.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            wbSCB.Worksheets(0).Calculate()
            iRecordCount = CInt(wbSCB.Worksheets(0).Range("Z1").Value.ToString)

            Dim ds1 As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim ds2 As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim ds3 As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim ta1 As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            ta1.Connection = GetConnection()

            Dim ds4 As New dsSDFCP.aaDORDAVIOIssueSizeSdfDataTable
            Dim ta2 As New dsSDFCPTableAdapters.aaDORDAVIOIssueSizeSdfTableAdapter

            ta2.Connection = GetConnection()

            Dim dtSysNow As Date = G_dtSysNow()
            'Insert The record
            For i = 2 To iRecordCount
                sStockCode = ReadStockCode(wbSCB.Worksheets(0).Range("B" & i).Value.ToString)
                sMidPrice = (wbSCB.Worksheets(0).Range("C" & i).Value.ToString)
                sBidPrice = (wbSCB.Worksheets(0).Range("D" & i).Value.ToString)
                sAskPrice = wbSCB.Worksheets(0).Range("E" & i).Value.ToString

                If bOnetime = True Then
                    'Issue Size
                    If IsNumeric(wbSCB.Worksheets(0).Range("H" & i).Value) = True Then
                        dLocalIssSize = CDbl(wbSCB.Worksheets(0).Range("H" & i).Value.ToString)
                    Else
                        dLocalIssSize = CDbl(wbSCB.Worksheets(0).Range("I" & i).Value.ToString)
                    End If

                    Dim r2 As dsSDFCP.aaDORDAVIOIssueSizeSdfRow
                    If dtPriceDate <> ov_dtReUploadPriceDate Then
                        r2 = ds4.NewaaDORDAVIOIssueSizeSdfRow
                    Else
                        ' On re-upload, the issue-size row for that stock on that one history date
                        ' is overwritten instead of a second one being added.
                        ds4 = ta2.GetIssueSizeByStockCodeNHistDate(sStockCode, dtPriceDate, dtPriceDate)
                        If ds4.Rows.Count = 0 Then
                            r2 = ds4.NewaaDORDAVIOIssueSizeSdfRow
                        Else
                            r2 = ds4.Item(0)
                        End If
                    End If
                    With r2
                        .HistoryDate = dtPriceDate

                        .qStockCode = sStockCode
                        .IssueSize = dLocalIssSize
                        .KeyInDate = dtSysNow
                        .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

                        If r2.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(r2)
                        End If
                    End With
                    ta2.Update(r2)

                End If

                ' The Source 1 row is always written, whatever ov_sChoice holds.
                Dim r1 As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                If dtPriceDate <> ov_dtReUploadPriceDate Then
                    r1 = ds1.NewaaDORDAVIOPriceSdfRow
                Else
                    ds1 = ta1.GetDataByDateCodeSource(dtPriceDate, sStockCode, 1)
                    If ds1.Rows.Count = 0 Then
                        r1 = ds1.NewaaDORDAVIOPriceSdfRow
                    Else
                        r1 = ds1.Item(0)
                    End If
                End If
                With r1
                    .PriceDate = dtPriceDate
                    .qStockCode = sStockCode
                    .Source = 1
                    .Del = 0
                    .YTM = 1
                    .Sequence = 0
                    ' The mid column is stored directly as the Source 1 price, rounded to 9
                    ' places.
                    .Price = Math.Round(sMidPrice, 9)
                    .KeyInDate = dtSysNow
                    .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                    If r1.RowState = DataRowState.Detached Then
                        .Table.Rows.Add(r1)
                    End If
                End With

                ta1.Update(r1)

                ' Each source uses its own table (ds1, ds2, ds3), so a re-upload lookup for one
                ' source never replaces the table holding another's rows.
                If ov_sChoice = "M" Or ov_sChoice = "MB" Or ov_sChoice = "BM" Then
                    Dim r2 As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                    If dtPriceDate <> ov_dtReUploadPriceDate Then
                        r2 = ds2.NewaaDORDAVIOPriceSdfRow
                    Else
                        ds2 = ta1.GetDataByDateCodeSource(dtPriceDate, sStockCode, 2)
                        If ds2.Rows.Count = 0 Then
                            r2 = ds2.NewaaDORDAVIOPriceSdfRow
                        Else
                            r2 = ds2.Item(0)
                        End If
                    End If
                    With r2
                        .PriceDate = dtPriceDate
                        .qStockCode = sStockCode
                        .Source = 2
                        .Del = 0
                        .YTM = 1
                        .Sequence = 0
                        .KeyInDate = dtSysNow
                        .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' Here the midpoint is rounded to 9 places instead of the 4 used by the
                        ' text import. For example, a bid of 2.10 and an ask of 2.20 give 2.15.
                        .Price = Math.Round((sBidPrice + sAskPrice) / 2, 9)
                        ' If the bid, the ask or the average is zero, the CSV mid value replaces
                        ' the average.
                        If .Price * sBidPrice * sAskPrice = 0 Then
                            .Price = Math.Round(sMidPrice, 9)
                        End If

                        If r2.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(r2)
                        End If
                    End With
                    ta1.Update(r2)
                End If

                If ov_sChoice = "B" Or ov_sChoice = "MB" Or ov_sChoice = "BM" Then
                    Dim r3 As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                    If dtPriceDate <> ov_dtReUploadPriceDate Then
                        r3 = ds3.NewaaDORDAVIOPriceSdfRow
                    Else
                        ds3 = ta1.GetDataByDateCodeSource(dtPriceDate, sStockCode, 9)
                        If ds3.Rows.Count = 0 Then
                            r3 = ds3.NewaaDORDAVIOPriceSdfRow
                        Else
                            r3 = ds3.Item(0)
                        End If
                    End If
                    With r3
                        .PriceDate = dtPriceDate
                        .qStockCode = sStockCode
                        .Source = 9
                        .Del = 0
                        .YTM = 1
                        .Sequence = 0
                        .KeyInDate = dtSysNow
                        .KeyInBy = System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' Source 9 stores the bid alone, rounded to 9 places.
                        .Price = Math.Round(sBidPrice, 9)
                        If r3.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(r3)
                        End If
                    End With
                    ta1.Update(r3)
                End If
                ' The count is one per stock line, even though a line can write up to four rows
                ' (issue size plus Sources 1, 2 and 9).
                iCnt += 1
            Next

            r_sMesg = iCnt & " Record Uploaded"
            bExec = True
        Catch ex As Exception
            ' Rows written for earlier lines stay in place, and r_sMesg names the file while
            ' r_sErrMesg carries the exception text.
            r_sMesg = "Error : " & sPriceFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            r_sErrMesg = ex.Message
        End Try
        Return bExec
    End Function


End Class
End Namespace
