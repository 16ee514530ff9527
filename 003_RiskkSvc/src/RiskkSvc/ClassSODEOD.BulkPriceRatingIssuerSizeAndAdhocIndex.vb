' Loads daily price, rating, issuer-size and index data from files into the database for the
' start- and end-of-day cycle, and builds the price-upload status list. Each bulk price import
' follows the same sequence: resolve the price date from the cycle's business date or an override,
' build the file path, exit early with a message when the file is missing, parse the CSV into a
' DataTable shaped like a staging table, bulk-copy it with BcpIntoDBTable, then call a stored
' procedure through a table adapter. The Excel uploads work differently: they count rows with a
' COUNTA formula and upsert one record per row.
Imports RiskkCommon.ClassCommon
Imports RiskkCommon
Imports System.ServiceModel
Imports RiskkSvc.dsSDFEquityTableAdapters
Imports System.IO
Imports RiskkCommon.ClassConstant
Imports DevExpress.Spreadsheet
Imports System.Runtime.Remoting.Messaging
Imports System.Globalization

Namespace RiskkSvc
Partial Public Class ClassSODEOD
    ''' <summary>
    ''' Returns True only when the parse, bulk copy and stored procedure all succeed; failures are
    ''' reported through r_sMesg and r_sErrMesg rather than thrown, so callers must check the
    ''' result.
    ''' </summary>
    Public Function ImportPriceBulkBursaNVSTMB(v_iCycle As Integer, v_sLocaNFile As String, v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        ' The business date for the cycle is the default price date; it drives both the file name
        ' and the date passed to the stored procedure.
        Dim l_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim l_sFileName As String
        Dim l_sImportFile As String
        Dim l_sUploadedFile As String
        Dim l_bIsUploaded As Boolean
        Dim ttCTAGVARINDSDF As DataTable
        Dim rowTmpCTAGVARINDSDF As DataRow
        Dim ds As New dsSDFSODEODTableAdapters.sp_BulkInsertNextViewTableAdapter

        l_bIsUploaded = False

        ' Passing 1-Jan-1900 or omitting the date keeps the business date; any other value becomes the price date.
        If Not IsNothing(ov_dtReUploadPriceDate) And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            l_dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The date is formatted as day, month and four-digit year with no separators, so the
        ' expected name is NV, then eight digits, then .csv inside the given folder.
        l_sFileName = v_sLocaNFile & "\" & "NV" & Format(l_dtPriceDate, "ddMMyyyy") & ".csv"

        r_sMesg = ""

        ' A missing file is not an error: the function returns False, and the message depends on
        ' v_iProcess (0 reports the file missing, 1 reports a skip); any other value leaves
        ' r_sMesg empty.
        If File.Exists(l_sFileName) = False Then 'put process here
            If v_iProcess = 0 Then
                r_sMesg = "Next View Price File does not exist. " & l_sFileName
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & l_sFileName
            End If

            Return l_bIsUploaded
        End If

        Try
            ' The table takes its columns from the staging table of the same name, so CSV field
            ' positions must match that table's column order.
            ttCTAGVARINDSDF = CreateEmptyDataTableByTableName("TmpPriceBursaSTMB")

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                ' Every line becomes a row, including any header line; field n goes to column n. A
                ' line with more fields than the table has columns throws, and missing trailing
                ' fields stay null.
                While Not MyReader.EndOfData
                    Dim l_sFields As String()
                    l_sFields = MyReader.ReadFields
                    rowTmpCTAGVARINDSDF = ttCTAGVARINDSDF.NewRow()
                    For l_iLength As Integer = 0 To l_sFields.Length - 1
                        rowTmpCTAGVARINDSDF.Item(l_iLength) = l_sFields(l_iLength)
                    Next
                    ttCTAGVARINDSDF.Rows.Add(rowTmpCTAGVARINDSDF)
                End While
            End Using

            ' The staging table must be filled before the stored procedure runs, because the
            ' procedure is called with only the date, the file name and the caller's identity, not
            ' the rows.
            BcpIntoDBTable(ttCTAGVARINDSDF, "TmpPriceBursaSTMB", True, False)

            ds.Connection = RiskkCommon.GetConnection()
            ds.CommandTimeout = 300
            ' The caller's WCF identity name is recorded as the uploader, so this must run inside
            ' a service operation with a security context.
            ds.GetDataPriceNextView(l_dtPriceDate, l_sFileName, "", ServiceSecurityContext.Current.PrimaryIdentity.Name, "")

            r_sMesg = l_sFileName & " Uploaded"
            l_bIsUploaded = True

        Catch ex As Exception
            ' The raw exception text goes to r_sErrMesg, and r_sMesg gets a user-facing message
            ' naming the file.
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & l_sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return l_bIsUploaded
    End Function

    ''' <summary>
    ''' Converts the DP Excel workbook into a CSV that matches the TmpBursaStation layout, then
    ''' stages and loads it the same way as the CSV imports.
    ''' </summary>
    Public Function ImportPriceBulkDP(v_iCycle As Integer, v_sLocaNFile As String, v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim l_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim l_sFileName As String
        Dim l_sNewFileName As String
        Dim l_bIsUploaded As Boolean
        Dim oWB As Workbook = New Workbook()
        Dim ds As New dsSDFSODEODTableAdapters.sp_BulkInsertPriceDPTableAdapter
        Dim ttCTAGVARINDSDF As DataTable
        Dim rowTmpSDF As DataRow

        l_bIsUploaded = False

        If Not IsNothing(ov_dtReUploadPriceDate) And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            l_dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' Unlike the NV file, this name puts the year first (yyyyMMdd) and expects an .xlsx
        ' workbook.
        l_sFileName = v_sLocaNFile & "\" & "DP" & Format(l_dtPriceDate, "yyyyMMdd") & ".xlsx"

        ' The intermediate CSV always has the same name in the Format subfolder, so each run
        ' overwrites the previous one and that folder must exist.
        l_sNewFileName = v_sLocaNFile & "\Format\" & "workingPriceDP" & ".csv"


        r_sMesg = ""

        If File.Exists(l_sFileName) = False Then 'put process here
            If v_iProcess = 0 Then
                r_sMesg = "Price File does not exist. " & l_sFileName
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price File does not exist." & l_sFileName
            End If

            Return l_bIsUploaded
        End If

        Try
            'needs to be in .xlsx or else the document cannot be read because its type could not be detected.
            oWB.LoadDocument(l_sFileName, DocumentFormat.Xlsx)

            ' Setting the workbook culture to the server's current culture controls how numbers
            ' and dates are written when the sheet is saved as CSV.
            oWB.Options.Culture = CultureInfo.CurrentCulture

            'Insert a new Column A
            oWB.Worksheets(0).Range("A:A").Insert()

            'Need one column first, This will compliant to SDF
            oWB.Worksheets(0).Range("A1").Value = "No"
            ' These header cells are written after column A is inserted, so B1 and E1 overwrite
            ' the headers of what were originally columns A and D.
            oWB.Worksheets(0).Range("B1").Value = "Security"
            oWB.Worksheets(0).Range("E1").Value = "Test"

            'Need to save this to a complient CSV sdf file
            oWB.SaveDocument(l_sNewFileName, DocumentFormat.Csv)
            ' The CSV saved above is read back here, so its column order after the inserted column
            ' must line up with the staging table.
            ttCTAGVARINDSDF = CreateEmptyDataTableByTableName("TmpBursaStation")

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sNewFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Dim l_sFields As String()
                    l_sFields = MyReader.ReadFields
                    rowTmpSDF = ttCTAGVARINDSDF.NewRow()
                    For l_iLength As Integer = 0 To l_sFields.Length - 1
                        rowTmpSDF.Item(l_iLength) = l_sFields(l_iLength)
                    Next
                    ttCTAGVARINDSDF.Rows.Add(rowTmpSDF)
                End While
            End Using

            BcpIntoDBTable(ttCTAGVARINDSDF, "TmpBursaStation", True, False)

            ds.Connection = RiskkCommon.GetConnection()
            ds.CommandTimeout = 300
            ' The procedure receives the working CSV path, not the original workbook path,
            ' although the success message names the workbook.
            ds.GetDataPriceDP(l_dtPriceDate, l_sNewFileName, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = l_sFileName & " Uploaded"
            l_bIsUploaded = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & l_sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return l_bIsUploaded
    End Function

    ''' <summary>
    ''' Reads no file: it only runs the bond web price procedure for the cycle's business date, so
    ''' the re-upload date and folder arguments have no effect here.
    ''' </summary>
    Public Function ImportPriceBulkBondWebDP(v_iCycle As Integer, v_sLocaNFile As String, v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim l_bIsUploaded As Boolean
        Dim l_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim ds As New dsSDFSODEODTableAdapters.sp_BulkBondWebDPTableAdapter


        l_bIsUploaded = False

        Try
            ds.Connection = RiskkCommon.GetConnection()
            ds.CommandTimeout = 300
            ' The empty string is passed in the file-name position used by the other price
            ' procedures.
            ds.GetDataPriceBondWebDP(l_dtPriceDate, "", ServiceSecurityContext.Current.PrimaryIdentity.Name)
            r_sMesg = "Bond Web Price for DP Uploaded"
            l_bIsUploaded = True

        Catch ex As Exception
            ' On failure only r_sErrMesg is set; r_sMesg keeps whatever value the caller passed
            ' in.
            r_sErrMesg = ex.Message
        End Try

        Return l_bIsUploaded
    End Function

    ''' <summary>
    ''' Unlike the price imports, failures here are rethrown to the caller, and nothing checks
    ''' whether the file exists first, so a missing BWMS.csv shows up as an exception from the
    ''' parser.
    ''' </summary>
    Public Function ImportRatingBulkBondWeb(v_iCycle As Integer, v_sLocaNFile As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim l_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim l_sFileName As String
        Dim l_bIsUploaded As Boolean = False
        Dim ttBondWebRating As DataTable
        Dim rowTmpBondWebRating As DataRow
        Dim ds As New dsSDFSODEODTableAdapters.sp_BulkInsertUpdateRatingBondWebTableAdapter

        ' The folder argument is replaced by the Path configured for the BULKCSVBNDWEB function,
        ' so the caller's value is never used.
        v_sLocaNFile = GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "BULKCSVBNDWEB", "")
        l_sFileName = v_sLocaNFile & "\" & "BWMS.csv"

        Try
            ttBondWebRating = CreateEmptyDataTableByTableName("tmpBondWebRating")

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Dim l_sFields As String()
                    l_sFields = MyReader.ReadFields
                    rowTmpBondWebRating = ttBondWebRating.NewRow()
                    For l_iLength As Integer = 0 To l_sFields.Length - 1
                        rowTmpBondWebRating.Item(l_iLength) = l_sFields(l_iLength)
                    Next
                    ttBondWebRating.Rows.Add(rowTmpBondWebRating)
                End While
            End Using

            BcpIntoDBTable(ttBondWebRating, "tmpBondWebRating", True, False)

            ds.Connection = RiskkCommon.GetConnection()
            ds.CommandTimeout = 300
            ' The staged ratings are applied by the procedure for the cycle's business date.
            ds.GetDataUpdateRatingBondWeb(l_dtPriceDate, "", ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = "Bond Web Rating Updated"
            l_bIsUploaded = True

        Catch ex As Exception
            Throw ex
        End Try

        Return l_bIsUploaded
    End Function

    ''' <summary>
    ''' Returns every configured price upload for the cycle, with an added Status column that shows
    ''' whether each one has been loaded for the current business date.
    ''' </summary>
    Public Function GetAllPriceUploadList(v_iCycle As Integer) As DataTable
        Dim dt As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        Dim tt As DataTable
        Dim l_dtBoBizDate As Date = GetBoBizDate(v_iCycle, 0)

        dt.Connection = GetConnection()
        ' Only the cycle is given as a criterion; the other filters are left empty or zero.
        tt = dt.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria(Nothing, Nothing, v_iCycle, Nothing, Nothing, 0, 0, Nothing)

        ' The table is converted before the column is added, so Status appears only in the
        ' returned copy.
        tt = ConvertTableSerialization("AllPriceUploasList", tt)

        '' add coloumn
        Dim status As DataColumn = New DataColumn("Status", GetType(String))
        tt.Columns.Add(status)
        '' changes value here
        Dim x As Integer = 0
        For x = 0 To tt.Rows.Count - 1
            ' A last upload earlier than the business date marks the row F and anything on or
            ' after it marks it T; a null LastUploadDate makes CDate throw.
            If CDate(tt(x).Item("LastUploadDate")) < l_dtBoBizDate Then  'convert to date because it will asking the value in abjad
                tt(x).Item("Status") = "F"
            Else
                tt(x).Item("Status") = "T"
            End If
        Next
        Return tt

    End Function

    ''' <summary>
    ''' Delegates the copy of master records between the two dates to ClassMaster and always returns
    ''' True; errors come through as exceptions.
    ''' </summary>
    Public Function CopyWeekdayHolidayPos(v_iCycle As Integer, ByVal v_dtDateFr As Date, ByVal v_dtDateTo As Date) As Boolean
        Dim cls As New ClassMaster

        cls.CopyMstRec(v_iCycle, v_dtDateFr, v_dtDateTo)
        Return True

    End Function

    ''' <summary>
    ''' Reads stock codes from column A and issued sizes from column B of IssuerSize.xls, then
    ''' inserts or updates one security record per row.
    ''' </summary>
    Public Function UpdateIssuerSizeXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim l_Wb As Workbook = New Workbook()
        Dim ptr As IntPtr = IntPtr.Zero
        Dim l_dtSDate As Date
        Dim i As Integer
        Dim l_iCount As Integer
        Dim l_iUploaded As Integer
        Dim l_sStockCode As String
        Dim l_bSuccess As Boolean = False
        Dim l_sPath As String

        ' The configured UploadIndex path has its last nine characters removed before the file
        ' name is appended; for example, a 30-character stored value keeps its first 21
        ' characters.
        l_sPath = Strings.Left(GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName",
                                    "UploadIndex", ""),
                                    Len(GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName",
                                    "UploadIndex", "")) - 9) & "IssuerSize.xls"

        ' The workbook is loaded outside the Try block, so a missing or unreadable file throws the
        ' library's own exception instead of the row-numbered message.
        l_Wb.LoadDocument(l_sPath, DocumentFormat.Xls)

        l_Wb.Options.Culture = CultureInfo.CurrentCulture

        Try
            Dim isdftblEqdata As New dsSDFEquity.aaEqtSecurityPdfDataTable
            Dim isdftb As New aaEqtSecurityPdfTableAdapter
            Dim ttsecurity As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
            Dim tcsecurity As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
            Dim trsecurity As dsSDFTran.aaDORDAVIOSecuritySdfRow
            Dim l_dtMyDate As Date = G_dtSysNow()

            isdftb.Connection = GetConnection()
            tcsecurity.Connection = GetConnection()

            'Count the non-empty cells in column A
            l_Wb.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            l_Wb.Worksheets(0).Calculate()
            ' COUNTA counts the non-empty cells in column A, and the result is used as the last
            ' row number, so data must start at row 1 with no blank cells in column A.
            l_iCount = l_Wb.Worksheets(0).Range("Z1").Value.ToString

            For i = 1 To l_iCount
                ' The raw cell text is passed through ReadStockCode, and the result is used both
                ' for the lookup and as the key for new rows.
                l_sStockCode = ReadStockCode(l_Wb.Worksheets(0).Range("A" & CStr(i)).Value.ToString)

                isdftb.GetDataByEqtLink(l_sStockCode)

                ttsecurity = tcsecurity.GetDataByStockCode(l_sStockCode)

                ' An upsert by stock code: a new row is created when none exists, otherwise the
                ' first match is updated.
                If ttsecurity.Rows.Count = 0 Then
                    trsecurity = ttsecurity.NewaaDORDAVIOSecuritySdfRow
                    trsecurity.qStockCode = l_sStockCode
                    ttsecurity.Rows.Add(trsecurity)
                Else
                    trsecurity = ttsecurity.Item(0)
                End If

                ' Column B must parse as a number in the current culture; it is rounded to nine
                ' decimal places before it is stored.
                trsecurity.IssuedSize = Math.Round(CDbl(l_Wb.Worksheets(0).Range("B" & CStr(i)).Value.ToString), 9)
                trsecurity.KeyInDate = l_dtMyDate
                trsecurity.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                ' Each row is saved on its own as the loop runs, so rows before a failing row
                ' remain stored.
                tcsecurity.Update(trsecurity)
                l_iUploaded = l_iUploaded + 1

            Next

            l_bSuccess = True
            r_sMesg = l_iUploaded & " Record Uploaded"

        Catch ex As Exception
            ' The original exception is replaced by a message naming the file and the loop index
            ' i, which is the sheet row that failed.
            Throw New Exception("Error : " & l_sPath & " Please investigate row " & CStr(i))
        End Try

        Return l_bSuccess
    End Function

    ''' <summary>
    ''' Upserts index values from IndexAdhoc.xls: column A holds the value date, column B the index
    ''' benchmark and column C the index value.
    ''' </summary>
    Public Function AdhocUploadIndex(ByRef r_sMesg As String, ByRef r_sRtnErr As String) As Boolean
        '-- Price Date in Excel to be in Column A . BoBizDate
        '-- qIndexBenchmark in Excel to be in Column B
        '-- Perf in Excel to be in Column C

        Dim oWB As Workbook = New Workbook
        Dim ptr As IntPtr = IntPtr.Zero
        Dim i As Integer
        Dim l_sPath As String
        Dim l_iCount As Integer
        Dim l_iUploaded As Integer
        Dim l_sIndex As String
        Dim l_dtSDate As Date
        Dim l_bSUccess As Boolean = False

        ' Uses the same directory rule as UpdateIssuerSizeXls: the configured UploadIndex path
        ' minus its last nine characters.
        l_sPath = Strings.Left(GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName",
                                    "UploadIndex", ""),
                                    Len(GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName",
                                    "UploadIndex", "")) - 9) & "IndexAdhoc.xls"


        ' The error text is stored in r_sRtnErr and also thrown, so the caller receives it both
        ' ways.
        If Not File.Exists(l_sPath) Then
            r_sRtnErr = "|Abort! AdHoc Index Price File does not exist."
            Throw New Exception(r_sRtnErr)
        End If

        oWB.LoadDocument(l_sPath, DocumentFormat.Xls)


        oWB.Options.Culture = CultureInfo.CurrentCulture

        oWB.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
        oWB.Worksheets(0).Calculate()

        ' COUNTA gives the number of non-empty cells in column A, which is taken as the last data
        ' row, so the dates must be contiguous from row 1.
        l_iCount = oWB.Worksheets(0).Range("Z1").Value.ToString
        ' An empty column A aborts the upload before any database work starts.
        If l_iCount = 0 Then
            r_sRtnErr = "Blank index file provided. "
            Throw New Exception(r_sRtnErr)
        End If

        ' Formatting column A as dates before reading it makes each cell's text a date string that
        ' the Date conversion below can parse.
        oWB.Worksheets(0).Range("A:A").NumberFormat = "dd-MMM-yyyy"

        Try
            Dim isdftbEqdata As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
            Dim isdftb As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
            Dim irowEq As dsSDFRateRef.BoDORDAVIOIndexTrnRow

            isdftb.Connection = GetConnection()

            For i = 1 To l_iCount
                l_sIndex = oWB.Worksheets(0).Range("B" & CStr(i)).Value.ToString
                l_dtSDate = oWB.Worksheets(0).Range("A" & CStr(i)).Value.ToString

                ' The lookup uses the same date as both the start and the end, so it matches one
                ' value date for one benchmark.
                isdftbEqdata = isdftb.GetDataByCommonCriteria(l_dtSDate, l_dtSDate, l_sIndex)

                If isdftbEqdata.Rows.Count = 0 Then
                    irowEq = isdftbEqdata.NewBoDORDAVIOIndexTrnRow()
                Else
                    irowEq = isdftbEqdata.Item(0)
                End If

                With irowEq
                    .ValueDate = l_dtSDate
                    .qIndexBenchmark = l_sIndex
                    .Indices = CDec(oWB.Worksheets(0).Range("C" & CStr(i)).Value.ToString)
                    .Weight = 0
                    ' A new row is still detached from its table, so it is added before Update;
                    ' otherwise the adapter would have nothing to insert.
                    If irowEq.RowState = DataRowState.Detached Then
                        .Table.Rows.Add(irowEq)
                    End If
                End With
                ' Each row is committed as the loop runs, so a failure partway through leaves the
                ' earlier rows stored.
                isdftb.Update(irowEq)
                l_iUploaded = l_iUploaded + 1
            Next
            l_bSUccess = True
            r_sMesg = l_iUploaded & " Record Uploaded"

        Catch ex As Exception
            Throw ex
        End Try

        AdhocUploadIndex = l_bSUccess

    End Function

    ''' <summary>
    ''' The folder argument carries a sheet name in parentheses at its end; it is split off, checked
    ''' against the Capital IQ workbook, and then the fixed working CSV is staged and loaded.
    ''' </summary>
    Public Function ImportPriceBulkFCAMFor(v_iCycle As Integer, v_sLocaNFile As String, v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String,
    Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim l_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim l_sFileName As String
        Dim l_sImportFile As String
        Dim l_sUploadedFile As String
        Dim l_sSheetName As String
        Dim l_bIsUploaded As Boolean
        Dim l_iPriceYest As Integer = 0
        Dim ttFCAMPrice As DataTable
        Dim rowTmpFCAMPrice As DataRow
        Dim l_iStartPos As Integer
        Dim l_iEndPos As Integer

        Dim ds As New dsSDFSODEODTableAdapters.sp_BulkInsertFCAMCapIQPriceTableAdapter

        l_bIsUploaded = False

        If Not IsNothing(ov_dtReUploadPriceDate) And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            l_dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' Example: for "Q(ABC)", "(" is at position 2 and ")" at 6, so the sheet name is Mid(s, 3,
        ' 3) = "ABC" and the folder becomes Left(s, 6 - 3 - 2) = "Q"; this only works when the
        ' parenthesized part ends the string.
        l_iStartPos = InStr(v_sLocaNFile, "(", CompareMethod.Text)
        l_iEndPos = InStr(v_sLocaNFile, ")", CompareMethod.Text)
        l_sSheetName = Mid(v_sLocaNFile, l_iStartPos + 1, l_iEndPos - l_iStartPos - 1)
        v_sLocaNFile = Left(v_sLocaNFile, Len(v_sLocaNFile) - (l_iEndPos - l_iStartPos - 1) - 2)


        l_sFileName = v_sLocaNFile & "\" & "Capital IQ Price Data plus exchange rates plus CATS code.xlsx"

        ' The data actually read comes from this fixed CSV path, not from the workbook whose
        ' existence is checked below.
        l_sImportFile = ("C:\Price\Format\" & "workingPriceFcam" & ".csv")

        r_sMesg = ""

        ' Only the workbook's existence is checked; if the working CSV is missing, the parser
        ' throws inside the Try and the error message is returned instead.
        If File.Exists(l_sFileName) = False Then 'put process here
            If v_iProcess = 0 Then
                r_sMesg = "Capital IQ Price Data.xlsx does not exist. " & l_sFileName
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & l_sFileName
            End If

            Return l_bIsUploaded
        End If

        Try
            ttFCAMPrice = CreateEmptyDataTableByTableName("TmpFCAMPrice")
            'note : This part onwards no need because we choose date get from '.csv' file output instead of price excel file.
            '            Instead of read the excel file which is need to filter the rows that we want to format as sdf and .csv,
            '            We need to excecute the CSV output file again or from the file which has been executed already without
            '            filtering the rows(CDS/EQT/8004W/RAP) as the file still has data filtered in EOD BOFCAM GenerateSdf

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sImportFile)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Dim l_sFields As String()
                    l_sFields = MyReader.ReadFields
                    rowTmpFCAMPrice = ttFCAMPrice.NewRow()
                    For l_iLength As Integer = 0 To l_sFields.Length - 1
                        rowTmpFCAMPrice.Item(l_iLength) = l_sFields(l_iLength)
                    Next
                    ttFCAMPrice.Rows.Add(rowTmpFCAMPrice)
                End While
            End Using
            ' Rows come from the working CSV at the fixed path and are staged into TmpFCAMPrice
            ' before the procedure runs.
            BcpIntoDBTable(ttFCAMPrice, "TmpFCAMPrice", True, False)
            ds.Connection = RiskkCommon.GetConnection()
            ds.CommandTimeout = 300
            ' A final argument of 0 here means this path never sets the flag that
            ' ImportPriceBulkFCAMCsv sets for the exchange-rate sheet.
            ds.GetDataPriceExchFCAM(l_dtPriceDate, l_sImportFile, ServiceSecurityContext.Current.PrimaryIdentity.Name, l_iPriceYest)

            r_sMesg = l_sFileName & " " & l_sSheetName & " Uploaded"
            l_bIsUploaded = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & l_sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try


        Return l_bIsUploaded
    End Function

    ''' <summary>
    ''' Reads a per-sheet CSV from the Working subfolder and loads it through the same procedure as
    ''' ImportPriceBulkFCAMFor, but it also requires a dated working file to exist.
    ''' </summary>
    Public Function ImportPriceBulkFCAMCsv(v_iCycle As Integer, v_sLocaNFile As String, v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String,
    Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim l_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim l_sFileName As String
        Dim l_sNewFileName As String
        Dim l_sUploadedFile As String
        Dim l_sSheetName As String
        Dim l_bIsUploaded As Boolean
        Dim l_iPriceYest As Integer = 0
        Dim ttFCAMPrice As DataTable
        Dim rowTmpFCAMPrice As DataRow
        Dim l_iStartPos As Integer
        Dim l_iEndPos As Integer

        Dim ds As New dsSDFSODEODTableAdapters.sp_BulkInsertFCAMCapIQPriceTableAdapter

        l_bIsUploaded = False

        If Not IsNothing(ov_dtReUploadPriceDate) And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            l_dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The same parenthesized suffix parsing as ImportPriceBulkFCAMFor: the sheet name in
        ' parentheses selects which CSV is read.
        l_iStartPos = InStr(v_sLocaNFile, "(", CompareMethod.Text)
        l_iEndPos = InStr(v_sLocaNFile, ")", CompareMethod.Text)
        l_sSheetName = Mid(v_sLocaNFile, l_iStartPos + 1, l_iEndPos - l_iStartPos - 1)
        v_sLocaNFile = Left(v_sLocaNFile, Len(v_sLocaNFile) - (l_iEndPos - l_iStartPos - 1) - 2)

        l_sFileName = v_sLocaNFile & "\Working\" & l_sSheetName & ".csv"

        ' "MMM" is the abbreviated month name in the current culture, so the file name for a given
        ' date depends on the server's culture settings.
        l_sNewFileName = v_sLocaNFile & "\Working\" & Format(l_dtPriceDate, "yyyyMMMdd") & ".csv"

        r_sMesg = ""

        ' Only the EXCHANGE RATES sheet sets the final procedure argument to 1; every other sheet
        ' passes 0.
        If l_sSheetName = "EXCHANGE RATES" Then
            l_iPriceYest = 1
        End If

        If File.Exists(l_sFileName) = False Then 'put process here
            If v_iProcess = 0 Then
                r_sMesg = "Abort! " & l_sSheetName & ".csv does not exist."
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date." & l_sFileName
            End If

            Return l_bIsUploaded
        End If

        ' The dated working file is only checked for existence and is never read, but without it
        ' the upload stops before staging.
        If File.Exists(l_sNewFileName) = False Then
            r_sMesg = "Working file could not be found. " & l_sNewFileName
            Return l_bIsUploaded
        End If

        Try
            ttFCAMPrice = CreateEmptyDataTableByTableName("TmpFCAMPrice")
            'note : This part onwards no need because we choose date get from '.csv' file output instead of price excel file.
            '            Instead of read the excel file which is need to filter the rows that we want to format as sdf and .csv,
            '            We need to excecute the CSV output file again or from the file which has been executed already without
            '            filtering the rows(CDS/EQT/8004W/RAP) as the file still has data filtered in EOD BOFCAM GenerateSdf

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Dim l_sFields As String()
                    l_sFields = MyReader.ReadFields
                    rowTmpFCAMPrice = ttFCAMPrice.NewRow()
                    For l_iLength As Integer = 0 To l_sFields.Length - 1
                        rowTmpFCAMPrice.Item(l_iLength) = l_sFields(l_iLength)
                    Next
                    ttFCAMPrice.Rows.Add(rowTmpFCAMPrice)
                End While
            End Using
            BcpIntoDBTable(ttFCAMPrice, "TmpFCAMPrice", True, False)
            ds.Connection = RiskkCommon.GetConnection()
            ds.CommandTimeout = 300
            ' The sheet CSV path, not the dated file, is passed as the file name for the upload.
            ds.GetDataPriceExchFCAM(l_dtPriceDate, l_sFileName, ServiceSecurityContext.Current.PrimaryIdentity.Name, l_iPriceYest)

            r_sMesg = l_sFileName & " " & l_sSheetName & " Uploaded"
            l_bIsUploaded = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & l_sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try


        Return l_bIsUploaded
    End Function

End Class
End Namespace
