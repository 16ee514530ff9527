' Imports a day's market files from a folder into the database and reports the outcome through a
' Boolean result and ByRef message strings. The file name is built from a price date, which is the
' business date from GetBoBizDate unless a re-upload date is passed. The three bulk methods load
' the CSV into an in-memory DataTable, bulk-copy it into a staging table, and then call a stored
' procedure through a table adapter with the date, the file path and the caller's identity. The
' other methods read the file cell by cell and insert or update price or index rows one at a time,
' each through its own table adapter Update call. Exceptions are caught and turned into messages,
' except in ImportIndexCsvTxt and when the working file cannot be opened.
Imports System.ServiceModel
Imports System.Transactions
Imports System.Globalization
Imports System.IO
Imports ValmeLor.RiskkCommon

Imports DevExpress.Spreadsheet

Namespace RiskkSvc
Partial Public Class ClassSODEOD

#Region "IMPORT & MERGE"
    ''' <summary>
    ''' Builds a reformatted working copy of the KLSEyyMMdd.CSV price file, bulk-copies it into
    ''' BoDORDAVIOTempPriceBursaDRANEZA, then runs the TORVATOR procedure for the price date. It returns
    ''' True only when every step finishes. r_sMesg gets the user message and r_sErrMesg the
    ''' exception text.
    ''' </summary>
    Public Function ImportBnXlsBulkTORVATOR(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, _
                                        ByRef r_sMesg As String, ByRef r_sErrMesg As String, _
                                        Optional ByVal ov_dtReUploadPriceDate As Date = Nothing, _
                                        Optional ByVal ov_sChoice As String = "") As Boolean

        ImportBnXlsBulkTORVATOR = False

        ' The business date is replaced only when the caller passes a re-upload date that is
        ' neither the Date default (Nothing) nor 1-Jan-1900; either of those sentinels means "use
        ' the cycle's business date".
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        If ov_dtReUploadPriceDate <> Nothing Then
            If ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
                dtPriceDate = CDate(ov_dtReUploadPriceDate)
            End If
        End If

        ' The name is KLSE followed by the two-digit year, month and day, so the price date
        ' decides which file is read.
        Dim sBNFile As String = v_sLocaNFile & "\KLSE" & Format(dtPriceDate, "yyMMdd") & ".CSV"
        ' The working copy has a fixed name, so each call overwrites the previous one; this path,
        ' not the source file, is what the stored procedure receives later.
        Dim sBNFileEdited As String = v_sLocaNFile & "\Format\workingPriceVC.csv"

        Dim bIsSuccess As Boolean = False
        r_sMesg = ""

        'If File does not exist
        If Not IO.File.Exists(sBNFile) Then
            ' v_iProcess only picks the wording here: 0 reports a missing file, 1 reports a
            ' skipped run, and any other value returns False with an empty r_sMesg.
            If v_iProcess = 0 Then
                r_sMesg = "Bernama Bursa Price File does not exist. " + sBNFile
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " + sBNFile
            End If
            Return bIsSuccess
        End If
        Dim srStockRow As StreamReader = File.OpenText(sBNFile)
        Dim swWriteRow As StreamWriter = Nothing
        ' When the writer cannot be created, the already opened reader is closed and the exception
        ' is rethrown, so this failure leaves the method instead of being reported through
        ' r_sErrMesg.
        Try
            swWriteRow = New StreamWriter(CStr(sBNFileEdited))
        Catch
            srStockRow.Close()
            Throw
        End Try
        Try
            Dim sCurrentRow As String
            Dim sStockRowTemp As String
            Dim sStockDate As String
            Dim sImportFlag As String

            Dim iCommaPosition As Integer
            Dim iLeftPosition As Integer
            Dim iStringLen As Integer
            Dim iStockDatePosition As Integer
            Dim iStockImportPosition As Integer
            Dim iPriceCount As Integer

            Do While srStockRow.Peek <> -1
                sCurrentRow = srStockRow.ReadLine
                ' Forcing a trailing comma makes every field end in a comma, so the backward scan
                ' below can count the last comma as the end of the final field.
                If Right(sCurrentRow, 1) <> "," Then
                    'No Comma at the end
                    sCurrentRow = sCurrentRow & ","
                End If

                iStringLen = Len(sCurrentRow)
                ' The forward scan starts at the first comma; the loop then moves five more commas
                ' to the right, each time searching the remainder of the row after the current
                ' position.
                iCommaPosition = InStr(1, sCurrentRow, ",", CompareMethod.Text)
                sImportFlag = Right(sCurrentRow, iStringLen - iCommaPosition)

                iLeftPosition = iCommaPosition
                For iColumnCount As Integer = 2 To 6
                    iCommaPosition = InStr(1, sImportFlag, ",", CompareMethod.Text)
                    iLeftPosition = iLeftPosition + iCommaPosition
                    sImportFlag = Right(sCurrentRow, iStringLen - iLeftPosition)
                Next
                ' iStockDatePosition now holds the position of the sixth comma, so the first six
                ' fields, including their commas, are kept unchanged.
                iStockDatePosition = iLeftPosition

                ' The backward scan starts at the trailing comma, and four more passes step left
                ' one comma each, ending on the fifth comma from the end.
                iCommaPosition = InStrRev(sCurrentRow, ",", , CompareMethod.Text)
                sImportFlag = Left(sCurrentRow, iCommaPosition - 1)

                For iColumnCount As Integer = 2 To 5
                    iCommaPosition = InStrRev(sImportFlag, ",", , CompareMethod.Text)
                    sImportFlag = Left(sCurrentRow, iCommaPosition - 1)
                Next
                ' The tail after that comma holds the last four fields, each followed by a comma.
                iStockImportPosition = iStringLen - iCommaPosition

                sStockDate = Left(sCurrentRow, iStockDatePosition)
                sImportFlag = Right(sCurrentRow, iStockImportPosition)

                ' This is the number of characters between the sixth comma and the fifth comma
                ' from the end. For "a,b,c,d,e,f,1,50,g,h,i,j," (length 25) the commas sit at 12
                ' and 17, the tail is 8 characters, and 25-8-12-1 gives 4, which selects "1,50".
                iPriceCount = iStringLen - iStockImportPosition - iLeftPosition - 1

                'modified for the 7th column passing how stock price
                sStockRowTemp = Replace(Mid(sCurrentRow, iStockDatePosition + 1, iPriceCount), ",", ".") & ","
                ' The middle text has its commas turned into dots, so a price split by a comma
                ' becomes one field: the example row is written as "a,b,c,d,e,f,1.50,g,h,i,j,". A
                ' row whose middle has no comma is written as it was read.
                swWriteRow.WriteLine(sStockDate & sStockRowTemp & sImportFlag)
            Loop
            srStockRow.Close()
            swWriteRow.Close()

            If FileLen(sBNFile) <= -1 Then
                r_sMesg = "0|Abort! Eqt Price File does not exist."
                Return bIsSuccess
            End If

            ' Fields are copied into columns by position, so the column order of the staging table
            ' has to match the field order of the rewritten file.
            Dim dt As DataTable = CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceBursaDRANEZA")
            Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(sBNFileEdited)
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters(",")
                While Not parser.EndOfData
                    Dim fields() As String = parser.ReadFields
                    Dim row As DataRow = dt.NewRow()
                    For i As Integer = 0 To fields.Length - 1
                        row(i) = fields(i)
                    Next
                    dt.Rows.Add(row)
                End While
            End Using

            ' The staging table has to be filled before the procedure runs, because the procedure
            ' is called only after the bulk copy and receives only the date, the path, the user
            ' and the choice.
            BcpIntoDBTable(dt, "BoDORDAVIOTempPriceBursaDRANEZA", True, False)

            Dim ta As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBernamaEquitiesPriceDRANEZATableAdapter
            ta.Connection = GetConnection()
            ta.CommandTimeout = 300
            ' The caller's WCF identity name and ov_sChoice are passed straight through to the
            ' procedure together with the price date and the working-file path.
            ta.GetDataPriceBursaTORVATOR(dtPriceDate, sBNFileEdited, ServiceSecurityContext.Current.PrimaryIdentity.Name, ov_sChoice)

            r_sMesg = sBNFile & " Uploaded"
            bIsSuccess = True

        Catch ex As Exception
            ' Any failure from the rewrite onward ends here. r_sErrMesg gets the exception text
            ' and r_sMesg a generic data-error message naming the source file, and the method
            ' returns False.
            srStockRow.Close()
            swWriteRow.Close()
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + sBNFile & " The error is normally due to the data in the file. " & _
                "Please check on the data of the file or redownload the file and try again."
        End Try


        Return bIsSuccess
    End Function

    ''' <summary>
    ''' Same flow as the method above but with no reformatting. The raw KLSE file goes straight into
    ''' BoDORDAVIOTempPriceBursaTORVATOR, and its path is what the procedure receives.
    ''' </summary>
    Public Function ImportBnXlsBulkTORVATOR2(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer, _
                                         ByRef r_sMesg As String, ByRef r_sErrMesg As String, _
                                         Optional ByVal ov_dtReUploadPriceDate As Date = Nothing, _
                                         Optional ByVal ov_sChoice As String = "") As Boolean

        ImportBnXlsBulkTORVATOR2 = False

        ' Same date rule as the method above: only a re-upload date other than Nothing and
        ' 1-Jan-1900 replaces the business date.
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        If ov_dtReUploadPriceDate <> Nothing Then
            If ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
                dtPriceDate = CDate(ov_dtReUploadPriceDate)
            End If
        End If

        Dim sBNFile As String = v_sLocaNFile & "\KLSE" & Format(dtPriceDate, "yyMMdd") & ".CSV"

        Dim bIsSuccess As Boolean = False
        r_sMesg = ""

        'If File does not exist
        If Not File.Exists(sBNFile) OrElse FileLen(sBNFile) <= -1 Then
            r_sMesg = "Eqt Price File does not exist. " + sBNFile
            Return bIsSuccess
        End If

        Try
            ' The raw file is parsed as it is, with no trailing-comma or comma-in-price handling,
            ' so each line must already have its fields in the staging table's column order.
            Dim dt As DataTable = CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceBursaTORVATOR")
            Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(sBNFile)
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters(",")
                While Not parser.EndOfData
                    Dim fields() As String = parser.ReadFields
                    Dim row As DataRow = dt.NewRow()
                    For i As Integer = 0 To fields.Length - 1
                        row(i) = fields(i)
                    Next
                    dt.Rows.Add(row)
                End While
            End Using

            BcpIntoDBTable(dt, "BoDORDAVIOTempPriceBursaTORVATOR", True, False)

            Dim ta As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBernamaEquitiesPriceTORVATORTableAdapter
            ta.Connection = GetConnection()
            ta.CommandTimeout = 300
            ' Here the procedure gets the original KLSE file path, since no working copy is made.
            ta.GetDataPriceBursaTORVATOR2(dtPriceDate, sBNFile, ServiceSecurityContext.Current.PrimaryIdentity.Name, ov_sChoice)

            r_sMesg = sBNFile & " Uploaded"
            bIsSuccess = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + sBNFile & " The error is normally due to the data in the file. " & _
                "Please check on the data of the file or redownload the file and try again."
        End Try

        Return bIsSuccess
    End Function

    ''' <summary>
    ''' Same flow as ImportBnXlsBulkTORVATOR2, with the IVCAP staging table and procedure.
    ''' </summary>
    Public Function ImportBnXlsBulkIVCAP(
        ByVal v_iCycle As Integer,
        ByVal v_sLocaNFile As String,
        ByVal v_iProcess As Integer,
        ByRef r_sMesg As String,
        ByRef r_sErrMesg As String,
        Optional ByVal ov_dtReUploadPriceDate As Date = Nothing,
        Optional ByVal ov_sChoice As String = "") As Boolean

        ImportBnXlsBulkIVCAP = False

        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        If ov_dtReUploadPriceDate <> Nothing Then
            If ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
                dtPriceDate = CDate(ov_dtReUploadPriceDate)
            End If
        End If

        Dim sBNFile As String = v_sLocaNFile & "\KLSE" & Format(dtPriceDate, "yyMMdd") & ".CSV"

        Dim bIsSuccess As Boolean = False
        r_sMesg = ""

        'If File does not exist
        If Not File.Exists(sBNFile) OrElse FileLen(sBNFile) <= -1 Then
            r_sMesg = "Eqt Price File does not exist. " + sBNFile
            Return bIsSuccess
        End If

        Try
            ' Apart from the staging table and the adapter used, this path matches
            ' ImportBnXlsBulkTORVATOR2: parse the raw file, bulk-copy it, then run the procedure.
            Dim dt As DataTable = CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceBursaIVCAP")
            Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(sBNFile)
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters(",")
                While Not parser.EndOfData
                    Dim fields() As String = parser.ReadFields
                    Dim row As DataRow = dt.NewRow()
                    For i As Integer = 0 To fields.Length - 1
                        row(i) = fields(i)
                    Next
                    dt.Rows.Add(row)
                End While
            End Using

            BcpIntoDBTable(dt, "BoDORDAVIOTempPriceBursaIVCAP", True, False)

            Dim ta As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBernamaEquitiesPriceIVCAPTableAdapter
            ta.Connection = GetConnection()
            ta.CommandTimeout = 300
            ' The procedure is called only after the bulk copy returns without throwing, so a
            ' failed copy never reaches it.
            ta.GetDataPriceBursaIVCAP(dtPriceDate, sBNFile, ServiceSecurityContext.Current.PrimaryIdentity.Name, ov_sChoice)

            r_sMesg = sBNFile & " Uploaded"
            bIsSuccess = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + sBNFile & " The error is normally due to the data in the file. " & _
                "Please check on the data of the file or redownload the file and try again."
        End Try

        Return bIsSuccess

    End Function

    ''' <summary>
    ''' Reads EQT files row by row through a spreadsheet workbook and writes two price rows per
    ''' stock, a source 1 row for the closing price and a source 9 row for the bid price. Each row
    ''' is saved with its own Update, so when a later row fails, the rows already written stay in
    ''' the database while the method still returns False.
    ''' </summary>
    Public Function ImportPriceCsvCYMEREN(ByVal v_iCycle As Integer _
                                   , ByVal v_sLocaNFile As String _
                                   , ByVal v_iProcess As Integer _
                                   , ByRef r_sMesg As String _
                                   , ByRef r_sErrMesg As String _
                                   , Optional ByVal ov_dtReUploadPriceDate As Date = Nothing _
                                   ) As Boolean


        ImportPriceCsvCYMEREN = False

        Dim xlBook As Workbook = New Workbook
        Dim iRecordCount As Integer
        Dim iFileCounterCYMEREN As Integer
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        If ov_dtReUploadPriceDate <> Nothing Then
            If ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
                dtPriceDate = CDate(ov_dtReUploadPriceDate)
            End If
        End If

        ' The EQT file is read, and its name follows the same two-digit year, month and day
        ' pattern as the KLSE file.
        Dim sCurrFile As String = v_sLocaNFile & "\EQT" & Format(dtPriceDate, "yyMMdd") & ".CSV"

        Dim bIsSuccess As Boolean = False
        r_sMesg = ""

        'If File Empty
        If Not File.Exists(sCurrFile) OrElse FileLen(sCurrFile) <= -1 Then
            r_sMesg = "Eqt Price File does not exist. " + sCurrFile
            ' The workbook is created before the existence check, so this early exit has to
            ' dispose it itself; the Finally block below covers every later path.
            xlBook.Dispose()
            Return bIsSuccess
        End If

        Try
            ' Load the CSV document
            xlBook.LoadDocument(sCurrFile, DocumentFormat.Csv)
            ' Specify the culture.
            xlBook.Options.Culture = CultureInfo.CurrentCulture
            ' A COUNTA formula in the unused cell Z1 gives the number of non-empty cells in column
            ' A, and that number is read back as the last row to process.
            xlBook.Worksheets(0).Range.Item("Z1").Formula = "=COUNTA(RANGE(A:A))"
            xlBook.Worksheets(0).Calculate()
            iRecordCount = xlBook.Worksheets(0).Range.Item("Z1").Value.ToString

            Dim dblclsprice As Double
            Dim dblbidprice As Double
            Dim sCLastPrice As String
            Dim sCBidPrice As String
            Dim sLastPrice As String
            Dim dtPriceSdf As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim dtPriceBid As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim dtPriceSdfTA As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            dtPriceSdfTA.Connection = GetConnection()
            ' The key-in time is read once, so every row written in this run carries the same
            ' timestamp.
            Dim dtBizNow As Date = G_dtSysNow()

            ' Row 1 is treated as a header. Because the bound is a count of non-empty cells, the
            ' data must be contiguous from row 1, or rows past a gap are left out.
            For iCount As Integer = 2 To iRecordCount

                ' Only the text before the first dot in column A is used as the stock code, so
                ' "1234.KL" is stored as "1234".
                Dim sStock() As String = xlBook.Worksheets(0).Range.Item("A" & iCount).Value.ToString.Split(".")
                sCLastPrice = xlBook.Worksheets(0).Range.Item("D" & iCount).Value.ToString
                sCBidPrice = xlBook.Worksheets(0).Range.Item("H" & iCount).Value.ToString
                sLastPrice = xlBook.Worksheets(0).Range.Item("C" & iCount).Value.ToString
                ' Column D supplies the closing price, and a "-" there falls back to column C.
                ' When both are "-" the whole stock is skipped, so neither its close nor its bid
                ' row is written and it is not counted.
                If sCLastPrice = "-" Then
                    If sLastPrice = "-" Then
                        GoTo Continue_For
                    Else
                        dblclsprice = sLastPrice
                    End If
                Else
                    dblclsprice = sCLastPrice
                End If

                ' The bid price comes from column H and also falls back to column C. A skip here
                ' comes after the close price is chosen but before anything is saved.
                If sCBidPrice = "-" Then
                    If sLastPrice = "-" Then
                        GoTo Continue_For
                    Else
                        dblbidprice = sLastPrice
                    End If
                Else
                    dblbidprice = sCBidPrice
                End If

                Dim SdfRow, BidRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                ' The dates are equal only when a valid re-upload date was given, because it then
                ' became dtPriceDate. A normal run therefore always inserts new rows, while a
                ' re-upload looks up the existing rows for this date, code and source and
                ' overwrites them.
                If dtPriceDate <> ov_dtReUploadPriceDate Then
                    SdfRow = dtPriceSdf.NewaaDORDAVIOPriceSdfRow
                    BidRow = dtPriceBid.NewaaDORDAVIOPriceSdfRow

                Else
                    ' Each lookup replaces the DataTable variable, so the row taken from it
                    ' belongs to a fresh table for this stock.
                    dtPriceSdf = dtPriceSdfTA.GetDataByDateCodeSource(dtPriceDate, sStock(0), 1)
                    dtPriceBid = dtPriceSdfTA.GetDataByDateCodeSource(dtPriceDate, sStock(0), 9)
                    If dtPriceSdf.Rows.Count = 0 Then
                        SdfRow = dtPriceSdf.NewaaDORDAVIOPriceSdfRow
                    Else
                        SdfRow = dtPriceSdf(0)
                    End If

                    If dtPriceBid.Rows.Count = 0 Then
                        BidRow = dtPriceBid.NewaaDORDAVIOPriceSdfRow
                    Else
                        BidRow = dtPriceBid(0)
                    End If

                End If

                ' Source 1 marks the closing-price row and source 9 the bid-price row. Both share
                ' the date, code, Del 0, YTM 1 and Sequence 0, and prices are rounded to nine
                ' decimal places.
                SdfRow.PriceDate = dtPriceDate
                SdfRow.qStockCode = sStock(0)
                SdfRow.Source = 1
                SdfRow.Del = 0
                SdfRow.YTM = 1
                SdfRow.Sequence = 0
                SdfRow.Price = Math.Round(dblclsprice, 9)
                SdfRow.KeyInDate = dtBizNow
                SdfRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                ' A newly created row stays detached until it is added to its table, and the
                ' adapter would not insert a detached row. Reused rows are already attached and
                ' are updated instead.
                If SdfRow.RowState = DataRowState.Detached Then
                    SdfRow.Table.Rows.Add(SdfRow)
                End If
                dtPriceSdfTA.Update(SdfRow)

                BidRow.PriceDate = dtPriceDate
                BidRow.qStockCode = sStock(0)
                BidRow.Source = 9
                BidRow.Del = 0
                BidRow.YTM = 1
                BidRow.Sequence = 0
                BidRow.KeyInDate = dtBizNow
                BidRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                BidRow.Price = Math.Round(dblbidprice, 9)
                If BidRow.RowState = DataRowState.Detached Then
                    BidRow.Table.Rows.Add(BidRow)
                End If
                dtPriceSdfTA.Update(BidRow)
                ' The counter counts stocks with both rows saved, so skipped stocks are not
                ' included in the "Record Uploaded" message.
                iFileCounterCYMEREN = iFileCounterCYMEREN + 1
Continue_For:
            Next

            r_sMesg = iFileCounterCYMEREN & " Record Uploaded"
            bIsSuccess = True
        Catch ex As Exception
            ' Conversion failures, such as non-numeric text in a price cell, land here and end the
            ' loop at that row.
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + sCurrFile & " The error is normally due to the data in the file. " & _
                "Please check on the data of the file or redownload the file and try again."
        Finally
            xlBook.Dispose()
        End Try

        Return bIsSuccess

    End Function

    ''' <summary>
    ''' Upserts one BoDORDAVIOIndexTrn row per line of INDICESyyMMdd.CSV. The code comes from column A
    ''' and the value from column C, with weight 0.
    ''' </summary>
    Public Function ImportIndexCsvCYMEREN(ByVal v_iCycle As Integer _
                                   , ByVal v_sLocaNFile As String _
                                   , ByVal v_iProcess As Integer _
                                   , ByRef r_sMesg As String _
                                   , ByRef r_sErrMesg As String _
                                   , Optional ByVal ov_dtReUploadPriceDate As Date = Nothing _
                                   ) As Boolean


        ImportIndexCsvCYMEREN = False

        Dim xlBook As Workbook = New Workbook
        Dim iRecordCount As Integer

        Dim iFileCounterCYMEREN As Integer
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        If ov_dtReUploadPriceDate <> Nothing Then
            If ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
                dtPriceDate = CDate(ov_dtReUploadPriceDate)
            End If
        End If

        Dim sCurrFile As String = v_sLocaNFile & "\INDICES" & Format(dtPriceDate, "yyMMdd") & ".CSV"

        Dim bIsSuccess As Boolean = False
        r_sMesg = ""

        'If File Empty
        If Not File.Exists(sCurrFile) OrElse FileLen(sCurrFile) <= -1 Then
            r_sMesg = "Indices Price File does not exist. " + sCurrFile
            xlBook.Dispose()
            Return bIsSuccess
        End If

        Try
            ' Load the CSV document
            xlBook.LoadDocument(sCurrFile, DocumentFormat.Csv)
            ' Specify the culture.
            xlBook.Options.Culture = CultureInfo.CurrentCulture
            ' The same COUNTA-in-Z1 trick sets the last data row, and row 1 is again skipped as a
            ' header.
            xlBook.Worksheets(0).Range.Item("Z1").Formula = "=COUNTA(RANGE(A:A))"
            xlBook.Worksheets(0).Calculate()
            iRecordCount = xlBook.Worksheets(0).Range.Item("Z1").Value.ToString

            Dim dblPrice As Double
            Dim dtPriceSdf As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
            Dim dtPriceSdfTA As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
            Dim IndexRow As dsSDFRateRef.BoDORDAVIOIndexTrnRow

            dtPriceSdfTA.Connection = GetConnection()

            For iCount As Integer = 2 To iRecordCount

                ' The index code is the text before the first dot in column A, the same way stock
                ' codes are read in the price import.
                Dim sStock() As String = xlBook.Worksheets(0).Range.Item("A" & iCount).Value.ToString.Split(".")
                ' Column C is converted to Double with no "-" check, so a non-numeric cell throws
                ' and stops the import at that row.
                dblPrice = xlBook.Worksheets(0).Range.Item("C" & iCount).Value.ToString
                ' Every row is looked up by date and code, and a new row is created only when none
                ' exists, so re-running the same file updates the rows instead of duplicating
                ' them.
                dtPriceSdf = dtPriceSdfTA.GetDataByCommonCriteria(dtPriceDate, dtPriceDate, sStock(0))

                If dtPriceSdf.Rows.Count = 0 Then
                    IndexRow = dtPriceSdf.NewBoDORDAVIOIndexTrnRow
                Else
                    IndexRow = dtPriceSdf(0)
                End If

                With IndexRow
                    .ValueDate = dtPriceDate
                    .qIndexBenchmark = sStock(0)
                    .Indices = dblPrice
                    .Weight = 0

                    If IndexRow.RowState = DataRowState.Detached Then
                        .Table.Rows.Add(IndexRow)
                    End If
                End With

                ' Each index row is saved on its own, so rows before a failing one remain written.
                dtPriceSdfTA.Update(IndexRow)
                iFileCounterCYMEREN = iFileCounterCYMEREN + 1
            Next
            r_sMesg = iFileCounterCYMEREN & " Record Uploaded"
            bIsSuccess = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + sCurrFile & " The error is normally due to the data in the file. " & _
                "Please check on the data of the file or redownload the file and try again."
        Finally
            xlBook.Dispose()
        End Try

        Return bIsSuccess

    End Function

    ''' <summary>
    ''' Imports an INDEX file for the business date only. It has no re-upload date and no exception
    ''' handling, so parse or conversion errors propagate to the caller, and r_sErrMsg is never set.
    ''' </summary>
    Private Function ImportIndexCsvTxt(ByVal v_iCycle As Integer, ByVal v_sPath As String, _
                                        ByRef r_sMsg As String, ByRef r_sErrMsg As String) As Boolean
        ImportIndexCsvTxt = False

        Dim asValue() As String
        Dim bSuccess As Boolean = False
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim iCount As Integer = 0

        Dim sCode As String
        Dim sValue As String

        Dim taPriceSdf As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
        taPriceSdf.Connection = GetConnection()
        Dim dtPriceSdf As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim IndexRow As dsSDFRateRef.BoDORDAVIOIndexTrnRow

        ' The INDEX file name uses a lowercase ".csv" extension and the business date in two-digit
        ' year, month and day form.
        Dim sCurrFile As String = v_sPath & "\INDEX" & Format(dtPriceDate, "yyMMdd") & ".csv"

        r_sMsg = ""
        If Not File.Exists(sCurrFile) Then
            r_sMsg = "Index Price File does not exist. " + sCurrFile
            Return bSuccess
        End If

        Dim parser As New FileIO.TextFieldParser(sCurrFile)
        Dim c As Integer = parser.ReadToEnd.Count()
        parser.Close()
        ' A second parser reads the file from the start, because the one above was consumed and
        ' closed.
        parser = New FileIO.TextFieldParser(sCurrFile)
        parser.TextFieldType = FileIO.FieldType.Delimited
        parser.SetDelimiters(",")
        While Not parser.EndOfData
            asValue = parser.ReadFields()
            ' A line whose second field reads "INDEX" in any letter case is taken as a header and
            ' skipped. Every other line must have at least three fields, because fields 1 and 2
            ' are read.
            If UCase(asValue.GetValue(1).ToString) <> "INDEX" Then
                ' The code is cut to at most 20 characters before it is used for the lookup and
                ' stored.
                sCode = Left(asValue.GetValue(1).ToString, 20)
                sValue = asValue.GetValue(2).ToString
                ' A line with an empty code is not written, but it is still counted below, so the
                ' message can report more lines than rows saved.
                If sCode <> "" Then
                    dtPriceSdf = taPriceSdf.GetDataByCommonCriteria(dtPriceDate, dtPriceDate, sCode)
                    If dtPriceSdf.Rows.Count = 0 Then
                        IndexRow = dtPriceSdf.NewBoDORDAVIOIndexTrnRow
                    Else
                        IndexRow = dtPriceSdf(0)
                    End If

                    With IndexRow
                        .ValueDate = dtPriceDate
                        .qIndexBenchmark = sCode
                        ' CDbl converts using the current culture, and non-numeric text throws out
                        ' of the method.
                        .Indices = CDbl(sValue)
                        .Weight = 0

                        If IndexRow.RowState = DataRowState.Detached Then
                            .Table.Rows.Add(IndexRow)
                        End If

                    End With

                    Call taPriceSdf.Update(IndexRow)

                End If
                iCount += 1
            End If
        End While
        parser.Close()

        ' iCount counts every non-header line, whether or not it had a code.
        r_sMsg = iCount & " Indecies data captured from Bernama"
        bSuccess = True

        Return bSuccess

    End Function

    ''' <summary>
    ''' Loads the dated MBI_Constituents workbook and stores its single value as the "MGSAll" index
    ''' for the price date. It uses the same date rule as the other imports and inserts the row, or
    ''' updates it when one already exists.
    ''' </summary>
    Public Function ImportBondIndexTORVATORXls(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, _
                                        ByVal v_iProcess As Integer,
                                        ByRef r_sMesg As String, ByRef r_sErrMesg As String,
                                        Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        ImportBondIndexTORVATORXls = False

        Dim xlBook As Workbook = New Workbook
        Dim dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        If ov_dtReUploadPriceDate <> Nothing Then
            If ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
                dtPriceDate = CDate(ov_dtReUploadPriceDate)
            End If
        End If
        ' The file name uses a four-digit year with underscores, "yyyy_MM_dd", unlike the other
        ' imports.
        Dim sCurrFile As String = v_sLocaNFile & "\MBI_Constituents_" & Format(dtPriceDate, "yyyy_MM_dd") & ".xls"

        Dim bIsSuccess As Boolean = False
        r_sMesg = ""

        'If File Empty
        If Not File.Exists(sCurrFile) OrElse FileLen(sCurrFile) <= -1 Then
            r_sMesg = "MBI_Constituents Index File does not exist. " + sCurrFile
            xlBook.Dispose()
            Return bIsSuccess
        End If
        Try
            xlBook.LoadDocument(sCurrFile, DocumentFormat.Xls)
            xlBook.Options.Culture = CultureInfo.CurrentCulture

            ' Only cell C3 of the first worksheet is read, and its text is converted to Double, so
            ' a blank or non-numeric cell fails the import.
            Dim dblPrice As Double = xlBook.Worksheets(0).Range.Item("C3").Value.ToString
            Dim dtBIndexTrn As New Global.RiskkSvc.dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
            dtBIndexTrn.Connection = GetConnection()

            Dim dtBIndex As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
            ' The lookup passes the price date as both bounds, so only a row for that exact date
            ' is reused.
            dtBIndex = dtBIndexTrn.GetDataByCommonCriteria(dtPriceDate, dtPriceDate, "MGSAll")
            Dim IndexRow As dsSDFRateRef.BoDORDAVIOIndexTrnRow
            If dtBIndex.Rows.Count = 0 Then
                IndexRow = dtBIndex.NewBoDORDAVIOIndexTrnRow
            Else
                IndexRow = dtBIndex(0)
            End If
            With IndexRow
                .ValueDate = dtPriceDate
                .qIndexBenchmark = "MGSAll"
                .Indices = dblPrice
                .Weight = 0
                If IndexRow.RowState = DataRowState.Detached Then
                    .Table.Rows.Add(IndexRow)
                End If
            End With
            ' Exactly one row is written per call, so the message is fixed at "1 Record Uploaded".
            dtBIndexTrn.Update(IndexRow)
            r_sMesg = "1 Record Uploaded"
            bIsSuccess = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + sCurrFile & " The error is normally due to the data in the file. " & _
                "Please check on the data of the file or redownload the file and try again."
        Finally
            xlBook.Dispose()
        End Try


        Return bIsSuccess

    End Function

    '-----------------------------------------------------------------------------------------

#End Region

#Region "PRIVATES"

    ''' <summary>
    ''' Left-pads a code with zeros to at least four characters: "12" becomes "0012", "12345" stays
    ''' unchanged, and an empty string becomes "0000".
    ''' </summary>
    Private Function ReadStockCode(ByVal v_sCode As String) As String

        While Len(v_sCode) < 4
            v_sCode = "0" & v_sCode
        End While
        ReadStockCode = v_sCode

    End Function

#End Region

End Class
End Namespace
