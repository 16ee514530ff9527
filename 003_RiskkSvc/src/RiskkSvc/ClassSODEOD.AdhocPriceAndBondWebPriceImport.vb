' Loads bond price files and an ad hoc price file into the price tables of the service's database.
' Three CSV importers open a dated file with the DevExpress spreadsheet engine. Each counts the
' rows with a COUNTA formula and upserts every row through a typed table adapter, keyed by price
' date, stock code and source 1. Three bulk importers instead convert the dated file to a
' pipe-delimited working file and parse it into a DataTable shaped like a staging table. They
' bulk-copy that table in and then run a stored procedure. Every importer takes its price date
' from GetBoBizDate unless a re-upload date is supplied, reports through ByRef message strings,
' and returns True only on success.
Imports System.ServiceModel
Imports ValmeLor
Imports DevExpress.Spreadsheet

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Returns False with no message when the cycle has no upload configuration rows. Otherwise it
    ''' either returns True with a fixed message or throws using the error text from
    ''' ImportPriceXlsUpdate, so callers see a failed import as an exception, not as False.
    ''' </summary>
    Public Function AdhocPriceUpload(ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String,
                                   ByVal v_dtPriceDate As Date) As Boolean
        Dim bRtn As Boolean = False
        Dim dtaaDORDAVIOPriceUploadSdf As New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim taaDORDAVIOPriceUploadSdf As New Global.RiskkSvc.dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        Dim iCntPriceUpload As Integer
        Dim iCntLoop As Integer

        Dim sPath As String
        Dim sLocalFile As String = Nothing

        taaDORDAVIOPriceUploadSdf.Connection = RiskkCommon.GetConnection
        ' Configuration rows are selected with v_iCycle as the only supplied criterion; sLocalFile
        ' is still Nothing and the other criteria are passed as Nothing or 0.
        dtaaDORDAVIOPriceUploadSdf = taaDORDAVIOPriceUploadSdf.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria(sLocalFile, Nothing, v_iCycle, Nothing, Nothing, Nothing, 0, Nothing)

        iCntPriceUpload = dtaaDORDAVIOPriceUploadSdf.Rows.Count

        If iCntPriceUpload = 0 Then ' priceupload is empty
            Return bRtn
        End If

        ' The scan stops at the first row whose function name is UploadIndex and whose Cycle is 0,
        ' leaving iCntLoop as that row's index.
        For iCntLoop = 0 To iCntPriceUpload - 1
            If dtaaDORDAVIOPriceUploadSdf.Item(iCntLoop).qFunctionName = "UploadIndex" And dtaaDORDAVIOPriceUploadSdf.Item(iCntLoop).Cycle = 0 Then
                Exit For
            End If
        Next

        ' Cuts the last nine characters off that row's Path and appends AdhocPrice.xls, so
        ' D:\Feed\Index.xls becomes D:\Feed\AdhocPrice.xls. A Path whose file name is not nine
        ' characters long yields a different folder or name.
        sPath = Left(dtaaDORDAVIOPriceUploadSdf.Item(iCntLoop).Path, Len(dtaaDORDAVIOPriceUploadSdf.Item(iCntLoop).Path) - 9) & "AdhocPrice.xls"

        ' The first and third arguments are fixed at 0, and the caller's price date is forwarded
        ' unchanged.
        bRtn = ImportPriceXlsUpdate(0, sPath, 0, r_sRtnMesg, r_sRtnErr, v_dtPriceDate)
        If bRtn = False Then
            Throw New Exception(r_sRtnErr)
        End If
        bRtn = True
        r_sRtnMesg = "Adhoc Price File Uploaded"

        Return bRtn
    End Function
    ''' <summary>
    ''' Reads BWMP plus the eight-digit date plus .csv from folder v_sLocaNFile, taking the code
    ''' from column A, the price from E and the yield from F. A missing file returns False and
    ''' leaves r_sErrMesg untouched.
    ''' </summary>
    Public Function ImportPriceCsvBND(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim oWrkBook As New Workbook
        Dim lCntRow As Long
        Dim lTotRow As Long
        ' This date names the file and is stamped on every row unless the re-upload date below
        ' replaces it.
        Dim dtPriceDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sPath As String
        Dim bRtn As Boolean = False

        ' Only 1-Jan-1900 or the omitted default keeps the business date from GetBoBizDate. Any
        ' other value passed here replaces it, and the file name follows that date.
        If IsNothing(ov_dtReUploadPriceDate) = False And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The date is written as year, month and day digits, so the folder is joined by a
        ' backslash to a name such as BWMP followed by eight digits and .csv.
        sPath = v_sLocaNFile & "\BWMP" & Format(dtPriceDate, "yyyyMMdd") & ".csv"

        r_sMesg = ""

        ' v_iProcess only chooses the wording: 0 reports a missing file, 1 reports a skip, and any
        ' other value leaves r_sMesg empty. All three cases return False.
        If IO.File.Exists(sPath) = False Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & sPath
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & sPath
            End If
            Return bRtn
        End If

        ' Loading happens outside the Try, so an unreadable or locked file raises to the caller
        ' instead of filling the message strings.
        oWrkBook.LoadDocument(sPath, DevExpress.Spreadsheet.DocumentFormat.Csv)
        oWrkBook.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        Try
            Dim dtaaDORDAVIOPriceSdf As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim aaDORDAVIOPriceSdfRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
            Dim taaDORDAVIOPriceSdf As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            taaDORDAVIOPriceSdf.Connection = RiskkCommon.GetConnection

            lCntRow = 0

            'set count row formula
            Dim xNumRow As Integer
            oWrkBook.Worksheets.Item(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            'force to calculate the formula to knw the number of rows for the loop purpose
            oWrkBook.Worksheets.Item(0).Calculate()
            ' Z1 is written into the loaded sheet, and its value is converted implicitly to
            ' Integer. A header plus three data rows gives 4, and the loop then runs over sheet
            ' rows 2 to 4.
            xNumRow = oWrkBook.Worksheets.Item(0).Range("Z1").Value.ToString

            Dim dtNow As Date = RiskkUtility.G_dtSysNow
            'for loop perform update or insert the retrieve prices to SDF
            For lTotRow = 2 To xNumRow
                ' Rows whose column A is blank after trimming write nothing, but they are still
                ' counted in lCntRow below.
                If Trim(oWrkBook.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString) <> "" Then
                    ' The lookup is skipped, and a fresh row is always built, only when the cycle
                    ' is 0 and the price date is 1-Jan-1900. That date can come only from
                    ' GetBoBizDate, because the override never assigns it.
                    If v_iCycle = 0 And dtPriceDate = CDate("1-Jan-1900") Then
                        aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                    Else
                        ' Otherwise the table is replaced by the rows matching price date, trimmed
                        ' code and source 1, so an existing price is overwritten rather than
                        ' duplicated. The first match is used when several exist.
                        dtaaDORDAVIOPriceSdf = taaDORDAVIOPriceSdf.GetDataByDateCodeSource(dtPriceDate, Trim(oWrkBook.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString), 1)
                        If dtaaDORDAVIOPriceSdf.Rows.Count = 0 Then
                            aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                        Else
                            aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf(0)
                        End If
                    End If

                    With aaDORDAVIOPriceSdfRow
                        .PriceDate = Format(dtPriceDate, "dd-MMM-yyyy")
                        .qStockCode = Trim(oWrkBook.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString)
                        .Source = 1
                        .Del = 0.0
                        ' CDbl parses the cell text using the current culture, so the file's
                        ' decimal separator must match it; the price is kept to nine decimals.
                        .Price = Math.Round(CDbl(oWrkBook.Worksheets.Item(0).Range("E" & lTotRow).Value.ToString), 9)
                        ' The yield column holds a percentage, so 4.25 becomes 0.0425 before
                        ' rounding to nine decimals.
                        .YTM = Math.Round(CDbl(oWrkBook.Worksheets.Item(0).Range("F" & lTotRow).Value.ToString) / 100, 9)
                        .Sequence = 0  'sequence
                        .KeyInDate = dtNow
                        ' Needs a WCF call with a security context. ServiceSecurityContext.Current
                        ' is Nothing otherwise, and this line then throws into the Catch.
                        .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' Only a newly created row is detached. Adding it to its table marks it
                        ' Added so Update inserts it, while a fetched row is Modified and is
                        ' updated in place.
                        If aaDORDAVIOPriceSdfRow.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(aaDORDAVIOPriceSdfRow)
                        End If
                    End With
                    ' Each row is written as soon as it is filled. Nothing in this method undoes
                    ' rows already written if a later row fails.
                    taaDORDAVIOPriceSdf.Update(aaDORDAVIOPriceSdfRow)
                End If
                ' Incremented once per loop pass, blank rows included, so the message reports
                ' xNumRow minus 1; a COUNTA of 4 gives "3 Record Uploaded".
                lCntRow = lCntRow + 1
            Next
            r_sMesg = lCntRow & " Record Uploaded"
            bRtn = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            ' r_sErrMesg carries the exception text, while r_sMesg carries a fixed hint naming the
            ' file.
            r_sMesg = "Error : " & sPath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return bRtn
    End Function

    ''' <summary>
    ''' Same flow as ImportPriceCsvBND, but it reads BPAMERP plus the date plus .csv and takes the
    ''' price from column I; the yield still comes from column F.
    ''' </summary>
    Public Function ImportPriceCsvBNDA(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim oWrkBook As New Workbook
        Dim lCntRow As Long
        Dim lTotRow As Long
        Dim dtPriceDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sPath As String
        Dim bRtn As Boolean = False

        If IsNothing(ov_dtReUploadPriceDate) = False And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        sPath = v_sLocaNFile & "\BPAMERP" & Format(dtPriceDate, "yyyyMMdd") & ".csv"

        r_sMesg = ""

        If IO.File.Exists(sPath) = False Then
            If v_iProcess = 0 Then
                r_sMesg = "Abort! Bond Price File does not exist. Missing file " & sPath
            End If
            If v_iProcess = 1 Then
                ' Unlike the other importers, this skip message starts with the trimmed folder and
                ' leaves out the file name.
                r_sMesg = Trim(v_sLocaNFile) & "Process Skip! Price Date is not equal to Biz Date."
            End If
            Return bRtn
        End If

        oWrkBook.LoadDocument(sPath, DevExpress.Spreadsheet.DocumentFormat.Csv)
        oWrkBook.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        Try
            Dim dtaaDORDAVIOPriceSdf As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim aaDORDAVIOPriceSdfRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
            Dim taaDORDAVIOPriceSdf As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            taaDORDAVIOPriceSdf.Connection = RiskkCommon.GetConnection

            lCntRow = 0

            'set count row formula
            Dim xNumRow As Integer
            oWrkBook.Worksheets.Item(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            'force to calculate the formula to knw the number of rows for the loop purpose
            oWrkBook.Worksheets.Item(0).Calculate()
            xNumRow = oWrkBook.Worksheets.Item(0).Range("Z1").Value.ToString

            Dim dtNow As Date = RiskkUtility.G_dtSysNow
            'for loop perform update or insert the retrieve prices to SDF
            For lTotRow = 2 To xNumRow
                If Trim(oWrkBook.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString) <> "" Then
                    If v_iCycle = 0 And dtPriceDate = CDate("1-Jan-1900") Then
                        aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                    Else
                        dtaaDORDAVIOPriceSdf = taaDORDAVIOPriceSdf.GetDataByDateCodeSource(dtPriceDate, Trim(oWrkBook.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString), 1)
                        If dtaaDORDAVIOPriceSdf.Rows.Count = 0 Then
                            aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                        Else
                            aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf(0)
                        End If
                    End If


                    With aaDORDAVIOPriceSdfRow
                        .PriceDate = Format(dtPriceDate, "dd-MMM-yyyy")
                        .qStockCode = Trim(oWrkBook.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString)
                        .Source = 1
                        .Del = 0.0
                        ' In this file layout the price comes from column I, not E.
                        .Price = Math.Round(CDbl(oWrkBook.Worksheets.Item(0).Range("I" & lTotRow).Value.ToString), 9)
                        .YTM = Math.Round(CDbl(oWrkBook.Worksheets.Item(0).Range("F" & lTotRow).Value.ToString) / 100, 9)
                        .Sequence = 0  'sequence
                        .KeyInDate = dtNow
                        .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        If aaDORDAVIOPriceSdfRow.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(aaDORDAVIOPriceSdfRow)
                        End If
                    End With
                    taaDORDAVIOPriceSdf.Update(aaDORDAVIOPriceSdfRow)

                End If
                lCntRow = lCntRow + 1
            Next
            r_sMesg = lCntRow & " Record Uploaded"
            bRtn = True
        Catch ex As Exception
            ' lCntRow counts completed passes, so the failing sheet row is lCntRow plus 2; a
            ' failure on sheet row 5 reports row 3.
            r_sMesg = "Error on processing " & sPath & ". Please check the file on row " & lCntRow & ". This is normally cause by Incomplete data in the file or the Columns of the file does meet the requirements of the system upload."
            r_sErrMesg = ex.Message
        End Try
        Return bRtn
    End Function
    ''' <summary>
    ''' Same flow and columns (A, E, F) as ImportPriceCsvBND, reading BPAMSTP plus the date plus
    ''' .csv. All three CSV importers write to the same price table with source 1, so a code present
    ''' in more than one file keeps the last imported price for that date.
    ''' </summary>
    Public Function ImportPriceCsvBNDCP(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean
        Dim oWb As New Workbook
        Dim lCntRow As Long
        Dim lTotRow As Long
        Dim dtPriceDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sPath As String
        Dim bRtn As Boolean = False

        If IsNothing(ov_dtReUploadPriceDate) = False And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        sPath = v_sLocaNFile & "\BPAMSTP" & Format(dtPriceDate, "yyyyMMdd") & ".csv"

        r_sMesg = ""

        If IO.File.Exists(sPath) = False Then
            If v_iProcess = 0 Then
                r_sMesg = "Bnd Price File does not exist. " & sPath
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & sPath
            End If
            Return bRtn
        End If

        oWb.LoadDocument(sPath, DevExpress.Spreadsheet.DocumentFormat.Csv)
        oWb.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        Try
            Dim dtaaDORDAVIOPriceSdf As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim aaDORDAVIOPriceSdfRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
            Dim taaDORDAVIOPriceSdf As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            taaDORDAVIOPriceSdf.Connection = RiskkCommon.GetConnection
            ' Read once before the loop, so every row of one run gets the same KeyInDate.
            Dim dtNow As Date = RiskkUtility.G_dtSysNow
            lCntRow = 0

            'set count row formula
            Dim xNumRow As Integer
            oWb.Worksheets.Item(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"
            'force to calculate the formula to knw the number of rows for the loop purpose
            oWb.Worksheets.Item(0).Calculate()
            xNumRow = oWb.Worksheets.Item(0).Range("Z1").Value.ToString

            'for loop perform update or insert the retrieve prices to SDF
            For lTotRow = 2 To xNumRow
                If Trim(oWb.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString) <> "" Then
                    If v_iCycle = 0 And dtPriceDate = CDate("1-Jan-1900") Then
                        aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                    Else
                        dtaaDORDAVIOPriceSdf = taaDORDAVIOPriceSdf.GetDataByDateCodeSource(dtPriceDate, Trim(oWb.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString), 1)
                        If dtaaDORDAVIOPriceSdf.Rows.Count = 0 Then
                            aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf.NewaaDORDAVIOPriceSdfRow
                        Else
                            aaDORDAVIOPriceSdfRow = dtaaDORDAVIOPriceSdf(0)
                        End If
                    End If

                    With aaDORDAVIOPriceSdfRow
                        .PriceDate = Format(dtPriceDate, "dd-MMM-yyyy")
                        .qStockCode = Trim(oWb.Worksheets.Item(0).Range("A" & lTotRow).Value.ToString)
                        .Source = 1
                        .Del = 0.0
                        .Price = Math.Round(CDbl(oWb.Worksheets.Item(0).Range("E" & lTotRow).Value.ToString), 9)
                        .YTM = Math.Round(CDbl(oWb.Worksheets.Item(0).Range("F" & lTotRow).Value.ToString) / 100, 9)
                        .Sequence = 0  'sequence
                        .KeyInDate = dtNow
                        .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        If aaDORDAVIOPriceSdfRow.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(aaDORDAVIOPriceSdfRow)
                        End If
                    End With
                    taaDORDAVIOPriceSdf.Update(aaDORDAVIOPriceSdfRow)
                End If
                lCntRow = lCntRow + 1
            Next
            r_sMesg = lCntRow & " Record Uploaded"
            bRtn = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & sPath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return bRtn
    End Function

    ''' <summary>
    ''' Releases a COM reference and swallows any failure, such as passing a non-COM object. Setting
    ''' o to Nothing clears only this ByVal parameter, not the caller's variable.
    ''' </summary>
    Private Sub NAR(ByVal o As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        Catch
        Finally
            o = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Bulk variant for the BWMP file. The file is rewritten pipe-delimited and bulk-copied into
    ''' BoDORDAVIOTempBndWebPrice. A stored procedure then runs with the price date, the working file
    ''' path and the caller's name.
    ''' </summary>
    Public Function ImportPriceBulkBondWeb(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean

        Dim dtPriceDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sFileName As String
        Dim sFileNameConv As String
        Dim bRtn As Boolean = False

        If IsNothing(ov_dtReUploadPriceDate) = False And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        sFileName = v_sLocaNFile + "\BWMP" & Format(dtPriceDate, "yyyyMMdd") & ".csv"
        ' All three bulk importers use the same Format\working.csv under the folder, so each run
        ' overwrites the converted copy left by the previous one.
        sFileNameConv = v_sLocaNFile + "\Format\working.csv"

        r_sMesg = ""

        If IO.File.Exists(sFileName) = False Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & sFileName
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & sFileName
            End If
            Return bRtn
        End If

        Try
            ' The parser below reads the pipe-delimited copy written to sFileNameConv, not the
            ' original file.
            ConvertExcelFileDelimiter(sFileName, sFileNameConv, "|")
            Dim dtWork As Data.DataTable
            ' The DataTable takes the staging table's columns, and field i of each line fills
            ' column i. The file's column order must therefore match the table, and a line with
            ' more fields than columns throws.
            dtWork = RiskkUtility.CreateEmptyDataTableByTableName("BoDORDAVIOTempBndWebPrice")

            Using parser As New FileIO.TextFieldParser(sFileNameConv)
                Dim currentRow As String()
                ' read in the fields for the current row
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters("|")
                ' Every line is loaded, including any header line. Strings are converted to each
                ' column's type on assignment, so text in a numeric column throws into the Catch.
                While Not parser.EndOfData
                    currentRow = parser.ReadFields()
                    Dim wRow As DataRow = dtWork.NewRow
                    For i = 0 To currentRow.Length - 1
                        wRow(i) = currentRow(i)
                    Next
                    dtWork.Rows.Add(wRow)
                End While
            End Using

            ' The two flags are passed to BcpIntoDBTable exactly as given.
            RiskkUtility.BcpIntoDBTable(dtWork, "BoDORDAVIOTempBndWebPrice", True, False)

            Dim taGetData As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBondWebPriceTableAdapter
            taGetData.Connection = RiskkCommon.GetConnection
            taGetData.CommandTimeout = 300
            ' Runs with a 300-second timeout. A failure or timeout here lands in the Catch after
            ' the staging table has already been loaded.
            taGetData.GetDataPriceBondWeb(dtPriceDate, sFileNameConv, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = sFileName & " Uploaded"
            bRtn = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return bRtn
    End Function

    ''' <summary>
    ''' Bulk counterpart of ImportPriceCsvBNDA. It uses the BPAMERP file, the TmpBPAMERP staging
    ''' table and its own procedure, and it also logs the exception locally before filling the
    ''' messages.
    ''' </summary>
    Public Function ImportPriceBulkBondWebA(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean

        Dim dtPriceDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sFileName As String
        Dim sFileNameConv As String
        Dim bRtn As Boolean = False

        If IsNothing(ov_dtReUploadPriceDate) = False And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        sFileName = v_sLocaNFile + "\BPAMERP" & Format(dtPriceDate, "yyyyMMdd") & ".csv"
        sFileNameConv = v_sLocaNFile + "\Format\working.csv"

        r_sMesg = ""

        If IO.File.Exists(sFileName) = False Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & sFileName
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & sFileName
            End If
            Return bRtn
        End If

        Try
            ConvertExcelFileDelimiter(sFileName, sFileNameConv, "|")
            Dim dtWork As Data.DataTable
            dtWork = RiskkUtility.CreateEmptyDataTableByTableName("TmpBPAMERP")

            Using parser As New FileIO.TextFieldParser(sFileNameConv)
                Dim currentRow As String()
                ' read in the fields for the current row
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters("|")
                While Not parser.EndOfData
                    currentRow = parser.ReadFields()
                    Dim wRow As DataRow = dtWork.NewRow
                    For i = 0 To currentRow.Length - 1
                        wRow(i) = currentRow(i)
                    Next
                    dtWork.Rows.Add(wRow)
                End While
            End Using

            RiskkUtility.BcpIntoDBTable(dtWork, "TmpBPAMERP", True, False)

            Dim taGetData As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBondWebPriceATableAdapter
            taGetData.Connection = RiskkCommon.GetConnection
            taGetData.CommandTimeout = 300
            taGetData.GetDataPriceBondWebA(dtPriceDate, sFileNameConv, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = sFileName & " Uploaded"

            bRtn = True
        Catch ex As Exception
            ' Logging comes first, so the exception is recorded even though the caller only sees
            ' the message strings.
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportPriceBulkBondWebA - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return bRtn
    End Function
    ''' <summary>
    ''' Reads the BWMP file named for GetBoBizDate with offset -1 but still passes dtPriceDate to
    ''' the procedure. A re-upload date therefore changes only the date given to the procedure, not
    ''' which file is read.
    ''' </summary>
    Public Function ImportPriceBulkBondWebLastBizdate(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = #12:00:00 AM#) As Boolean

        Dim dtPriceDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sFileName As String
        Dim sFileNameConv As String
        Dim bRtn As Boolean = False

        If IsNothing(ov_dtReUploadPriceDate) = False And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") And ov_dtReUploadPriceDate <> Date.MinValue Then
            dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The file name is built from the offset -1 business date and ignores dtPriceDate, so the
        ' missing-file messages name this earlier date.
        sFileName = v_sLocaNFile + "\BWMP" & Format(RiskkUtility.GetBoBizDate(v_iCycle, -1), "yyyyMMdd") & ".csv"
        sFileNameConv = v_sLocaNFile + "\Format\working.csv"

        r_sMesg = ""

        If IO.File.Exists(sFileName) = False Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & sFileName
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & sFileName
            End If
            Return bRtn
        End If

        Try
            ConvertExcelFileDelimiter(sFileName, sFileNameConv, "|")
            Dim dtWork As Data.DataTable
            dtWork = RiskkUtility.CreateEmptyDataTableByTableName("BoDORDAVIOTempBndWebPrice")

            Using parser As New FileIO.TextFieldParser(sFileNameConv)
                Dim currentRow As String()
                ' read in the fields for the current row
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters("|")
                While Not parser.EndOfData
                    currentRow = parser.ReadFields()
                    Dim wRow As DataRow = dtWork.NewRow
                    For i = 0 To currentRow.Length - 1
                        wRow(i) = currentRow(i)
                    Next
                    dtWork.Rows.Add(wRow)
                End While
            End Using

            RiskkUtility.BcpIntoDBTable(dtWork, "BoDORDAVIOTempBndWebPrice", True, False)

            Dim taGetData As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBondWebPriceTableAdapter
            taGetData.Connection = RiskkCommon.GetConnection
            taGetData.CommandTimeout = 300
            ' Uses the same staging table and procedure as ImportPriceBulkBondWeb; only the file
            ' chosen above differs.
            taGetData.GetDataPriceBondWeb(dtPriceDate, sFileNameConv, ServiceSecurityContext.Current.PrimaryIdentity.Name)

            r_sMesg = sFileName & " Uploaded"
            bRtn = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & sFileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return bRtn
    End Function

End Class
End Namespace
