' Imports corporate-event declarations from three sources (the Bursa entitlement PDF, a
' fixed-width Bloomberg text file and a Bernama XLS sheet) for the declare date. The declare date
' is one working day after the back-office business date of the given cycle, in the company's
' country. The Bursa routine turns the PDF into text, stitches wrapped rows into working.txt and
' reshapes them into pipe-delimited bursa.txt. It then bulk copies that file into TmpBursaEvtDec
' and hands the date, file path and user to a stored procedure. The Bloomberg and Bernama routines
' first call DeleteByExDateOFileDate and then parse their file. They write one BoEqtEvtDecTmp row
' per event whose ex-date equals the declare date, whose stock has a master position history row
' and which is not already declared. Each routine reports its outcome through r_sMsg.
Imports System.Data.OleDb
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.ServiceModel
Imports RiskkSvc.RiskkCommon
Imports RiskkSvc.RiskkUtility
Imports ValmeLor
Imports ValmeLor.MdlGlobal
Imports System.IO.Compression

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Returns True once the stored procedure has run. r_sErrMsg is not set here, so any failure
    ''' reaches the caller as an exception. All intermediate files go into a "format" subfolder
    ''' beside the PDF.
    ''' </summary>
    Private Function ImportDecFrmBursaPdf(v_sPath As String, v_iCycle As Integer, ByRef r_sErrMsg As String, ByRef r_sMsg As String) As Boolean
        'To import corporate event data from the Bursa entitlement PDF
        Dim v_dtDeclareDate As DateTime
        Dim v_dtBursaDate As DateTime
        Dim v_sSrc As String
        Dim v_sPDFOpen As String
        Dim v_sDir As String
        Dim v_sCountryID As String
        v_dtBursaDate = GetBoBizDate(v_iCycle)
        v_sCountryID = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID)
        ' The stored procedure receives this declare date, not the raw business date.
        v_dtDeclareDate = WorkDay(v_dtBursaDate, 1, v_sCountryID)
        v_sSrc = PDFToStringExtractor(v_sPath)
        ' Cuts the path by the length of the expected file name to get its folder. The name itself
        ' is not checked, so v_sPath must end with exactly that many characters of file name.
        v_sDir = Left(v_sPath, Len(v_sPath) - Len("listed_companies_entitlements.pdf"))
        File.WriteAllText(v_sDir & "format\listed_companies_entitlements.txt", v_sSrc)

        v_sPDFOpen = v_sDir & "format\listed_companies_entitlements.txt"

        Dim re As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(v_sPDFOpen)

        Dim v_sReadLine As String
        Dim v_sStock As String
        Dim v_sInstr As String = Nothing
        Dim v_sWrite As IO.StreamWriter

        Dim v_sStockCode As String
        Dim v_sEntitlement As String
        Dim v_sDescription As String
        Dim v_sLodement As String
        Dim v_sExDate As String
        Dim v_ssPay As String
        Dim v_SWhole As String
        Dim v_iIndexPoint As Integer
        Dim v_sFinalWrite As IO.StreamWriter
        Dim v_dtk As DataTable

        Dim v_sCheck As String

        ' The first extracted line is read and discarded before stitching starts.
        v_sReadLine = re.ReadLine
        v_sWrite = New IO.StreamWriter(v_sDir & "format\working.txt")

        With re
            ' PDF text breaks one table row over several lines. Fragments build up in v_sInstr
            ' until a line ends in a dd/mm/yyyy-shaped date, and the joined row is then written to
            ' working.txt.
            Do
                v_sReadLine = re.ReadLine
                ' A heading word "Stock" glued to the end of a line is trimmed from v_sStock, but
                ' the heading filters below test the untrimmed line.
                v_sStock = v_sReadLine
                If Len(v_sStock) > 5 Then
                    If Right(v_sStock, 5) = "Stock" Then
                        v_sStock = Left(v_sStock, Len(v_sStock) - 5)
                    End If
                End If

                If Len(v_sStock) > 6 Then
                    If Right(v_sStock, 6) = "Stock " Then
                        v_sStock = Left(v_sStock, Len(v_sStock) - 6)
                    End If
                End If

                ' Skips lines whose first five characters are a column-heading fragment. Short
                ' cases such as "Ex" or "Code" only match lines that are that short in total.
                Select Case Left(v_sReadLine, 5)

                    Case "Stock"
                        Continue Do
                    Case "Code"
                        Continue Do
                    Case "Code "
                        Continue Do
                    Case "Name"
                        Continue Do
                    Case "Name "
                        Continue Do
                    Case "Entit"
                        Continue Do
                    Case "Ex Da"
                        Continue Do
                    Case "Ex"
                        Continue Do
                    Case "Ex "
                        Continue Do
                    Case "Lodge"
                        Continue Do
                    Case "Date"
                        Continue Do
                    Case "Date "
                        Continue Do
                    Case "Payme"
                        Continue Do
                End Select

                ' Skips whole-line headings and blank lines. The Nothing returned at end of file
                ' also matches the "" case, so Continue Do reaches the Until test and the loop
                ' ends.
                Select Case v_sReadLine
                    Case "Stock"
                        Continue Do
                    Case "Code"
                        Continue Do
                    Case "Stock Name Entitlements Ex Date"
                        Continue Do
                    Case "Stock Name Entitlements Ex Date Lodgement"
                        Continue Do
                    Case "Lodgement"
                        Continue Do
                    Case "Date"
                        Continue Do
                    Case "Payment"
                        Continue Do
                    Case "Stock "
                        Continue Do
                    Case "Payment Date"
                        Continue Do
                    Case "Lodgement "
                        Continue Do
                    Case "Payment "
                        Continue Do
                    Case "Date "
                        Continue Do
                    Case "Code "
                        Continue Do
                    Case ""
                        Continue Do
                End Select

                ' A line ends a row when its last 10 characters have "/" at positions 3 and 6, as
                ' in a trailing "dd/mm/yyyy". Shorter lines are always treated as fragments.
                If Len(v_sStock) > 4 Then
                    If Len(v_sStock) > 10 Then
                        v_sCheck = Right(v_sStock, 10)
                        If Mid(v_sCheck, 3, 1) = "/" And Mid(v_sCheck, 6, 1) = "/" Then
                            If v_sInstr = Nothing Then
                                v_sWrite.WriteLine(v_sStock)
                            Else
                                ' Fragments are joined with a leading space, because v_sInstr
                                ' starts as Nothing; the next line drops that first character.
                                v_sInstr = v_sInstr & " " & v_sStock
                                v_sInstr = Right(v_sInstr, Len(v_sInstr) - 1)
                                v_sWrite.WriteLine(v_sInstr)
                            End If
                            v_sInstr = Nothing
                        Else
                            v_sInstr = v_sInstr & " " & v_sStock
                        End If
                    Else
                        v_sInstr = v_sInstr & " " & v_sStock
                    End If
                Else
                    v_sInstr = v_sInstr & " " & v_sStock
                End If
            Loop Until v_sReadLine Is Nothing
            re.Close()
            v_sWrite.Close()
        End With

        ' Second pass. Each stitched row is cut by fixed positions into stock code, description
        ' and three 11-character date slices, and spaces in front of recognised dates become "|"
        ' delimiters.
        v_sFinalWrite = New System.IO.StreamWriter(v_sDir & "format\bursa.txt")
        Try
        With re
            re = My.Computer.FileSystem.OpenTextFileReader(v_sDir & "format\working.txt")
            Do
                v_sReadLine = re.ReadLine
                ' In Visual Basic an empty string also equals Nothing, so a blank line in
                ' working.txt ends this pass early.
                If v_sReadLine = Nothing Then
                    Exit Do
                End If
                ' The first 7 characters hold the stock code and its separator, and their spaces
                ' become "|".
                v_sStockCode = Left(v_sReadLine, 7)
                v_SWhole = Right(v_sReadLine, Len(v_sReadLine) - 7)
                v_sStockCode = v_sStockCode.Replace(" ", "|")

                ' The trailing 33 characters are taken as lodgement, ex and payment dates of 11
                ' characters each. A remainder shorter than 33 uses only 22, so the ex-date and
                ' payment slices both cover characters 12 to 22.
                If Len(v_SWhole) < 33 Then
                    v_sEntitlement = Right(v_SWhole, 22)
                    v_sDescription = Left(v_SWhole, Len(v_SWhole) - 22)
                Else
                    v_sEntitlement = Right(v_SWhole, 33)
                    v_sDescription = Left(v_SWhole, Len(v_SWhole) - 33)
                End If
                v_sStockCode = v_sStockCode & v_sDescription
                v_sLodement = Left(v_sEntitlement, 11)
                ' An 11-character slice is " dd/mm/yyyy" when "/" sits at positions 4 and 7. Its
                ' leading space then becomes "|", so each found date starts a new field.
                If Mid(v_sLodement, 4, 1) = "/" And Mid(v_sLodement, 7, 1) = "/" Then
                    v_sLodement = v_sLodement.Replace(" ", "|")
                End If
                v_sExDate = Mid(v_sEntitlement, 12, 11)
                If Mid(v_sExDate, 4, 1) = "/" And Mid(v_sExDate, 7, 1) = "/" Then
                    v_sExDate = v_sExDate.Replace(" ", "|")
                End If
                v_ssPay = Right(v_sEntitlement, 11)
                If Mid(v_ssPay, 4, 1) = "/" And Mid(v_ssPay, 7, 1) = "/" Then
                    v_ssPay = v_ssPay.Replace(" ", "|")
                End If

                v_sReadLine = v_sStockCode & v_sLodement & v_sExDate & v_ssPay
                ' Splits the rebuilt line at its first space: everything up to that space becomes
                ' a field, with the space turned into "|".
                v_iIndexPoint = v_sReadLine.IndexOf(" ") + 1
                v_sStockCode = Nothing
                v_sEntitlement = Nothing
                v_sStockCode = Left(v_sReadLine, v_iIndexPoint)
                v_sEntitlement = Right(v_sReadLine, Len(v_sReadLine) - v_iIndexPoint)
                v_sStockCode = v_sStockCode.Replace(" ", "|")
                v_sReadLine = v_sStockCode & v_sEntitlement

                Dim v_iCount As Integer
                Dim v_iCount1 As Integer
                ' Counts the pipes as the length lost by removing them. Rows with 3 or 4 pipes are
                ' padded to 5 (3 + "||" or 4 + "|"), giving six fields, so rows missing dates
                ' still fill the same columns.
                v_iCount = v_sReadLine.Length
                v_iCount1 = v_sReadLine.Replace("|", "").Length
                v_iCount = v_iCount - v_iCount1
                If v_iCount = 3 Then
                    v_sReadLine = v_sReadLine & "||"
                End If

                If v_iCount = 4 Then
                    v_sReadLine = v_sReadLine & "|"
                End If

                v_sFinalWrite.WriteLine(v_sReadLine)
            Loop Until v_sReadLine = Nothing
            re.Close()
        End With
        Finally
            ' Both streams are closed here even when parsing throws.
            re.Close()
            v_sFinalWrite.Close()
        End Try
        ' Double quotes are swapped for single quotes so that TextFieldParser does not treat them
        ' as field quoting.
        FileIO.FileSystem.WriteAllText(v_sDir & "format\bursa.txt", FileIO.FileSystem.ReadAllText(v_sDir & "format\bursa.txt").Replace("""", "'"), False)

        ' Each parsed field is put into the column of the same index, so a row must not have more
        ' fields than TmpBursaEvtDec has columns.
        v_dtk = CreateEmptyDataTableByTableName("TmpBursaEvtDec")
        Using v_oParser As New FileIO.TextFieldParser(v_sDir & "format\bursa.txt")
            v_oParser.TextFieldType = FileIO.FieldType.Delimited
            v_oParser.SetDelimiters("|")
            While Not v_oParser.EndOfData
                Dim v_saFields As String() = v_oParser.ReadFields()
                Dim v_drRow As DataRow = v_dtk.NewRow()
                For v_iField As Integer = 0 To v_saFields.Length - 1
                    v_drRow(v_iField) = v_saFields(v_iField)
                Next
                v_dtk.Rows.Add(v_drRow)
            End While
        End Using
        BcpIntoDBTable(v_dtk, "TmpBursaEvtDec", True, False)

        Dim v_sSystem As String
        ' Records the caller's service identity as the user; this needs a current security
        ' context, so the method must run inside a secured service call.
        v_sSystem = ServiceSecurityContext.Current.PrimaryIdentity.Name

        Dim doDec As Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBursaCorpEvtTableAdapter = New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBursaCorpEvtTableAdapter With {.Connection = GetConnection(), .CommandTimeout = 300}
        doDec.GetDataBursaCorpEvtDec(v_dtDeclareDate, v_sDir & "format\bursa.txt", v_sSystem)

        r_sMsg = "Match Corp Event from Bursa PDF Done"
        Return True

    End Function
    ''' <summary>
    ''' Reads the fixed-width file line by line and saves matching events one row at a time. On any
    ''' exception it closes the reader, puts the message in r_sErrMsg and returns False.
    ''' </summary>
    Private Function ImportDecFrmBloomberg(v_sPath As String, v_iCycle As Integer, ByRef r_sErrMsg As String, ByRef r_sMsg As String) As Boolean
        'To import corporate event data from Bloomberg
        Dim v_bStatus = False
        Dim v_dtFileDate As DateTime
        Dim v_dtDeclareDate As DateTime
        Dim v_dtExDate As DateTime
        Dim v_dtBoBizDate As DateTime
        Dim sr As StreamReader
        Dim v_sfile As String
        Dim v_sStockCode As String
        Dim v_sEvt As String
        Dim v_sEvtID As String
        Dim v_dtSysNow As New DateTime
        Dim v_dttEvtDecTmp As New DsProEqtBo.BoEqtEvtDecTmpDataTable
        Dim v_taEvtDec As New DsProEqtBoTableAdapters.BoEqtEvtDecTmpTableAdapter
        Dim v_taDBproc As New DsProEqtBoTableAdapters.DBProcessTableAdapter
        Dim i As Integer = 0
        Dim iNos As Integer
        Dim v_dRate As Double
        Dim v_sCountryID As String
        v_dtBoBizDate = GetBoBizDate(v_iCycle)
        v_sCountryID = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID)

        v_taDBproc.Connection = GetConnection()
        v_taEvtDec.Connection = GetConnection()
        ' The file's last write time serves as the file date; it is passed to the delete below and
        ' stored on every row.
        v_dtFileDate = File.GetLastWriteTime(v_sPath)

        ' Called before parsing, with the file date and a date three days before the current
        ' system time.
        v_taDBproc.DeleteByExDateOFileDate(v_dtFileDate, DateAdd(DateInterval.Day, -3, G_dtSysNow()))

        sr = File.OpenText(v_sPath)

        v_dtDeclareDate = WorkDay(v_dtBoBizDate, 1, v_sCountryID)

        iNos = File.ReadAllLines(v_sPath).Length

        Dim iRead = 0
        Try
            v_dtSysNow = G_dtSysNow()
            While sr.Peek <> -1
                iRead = iRead + 1
                v_dRate = iRead / iNos
                v_sfile = sr.ReadLine
                ' The ex-date is read from columns 62 to 71 (Substring(61, 10)), so shorter lines
                ' cannot hold it and are skipped.
                If Len(v_sfile) < 71 Then
                    Continue While
                End If
                Dim splDate() As String
                ' The ex-date is "dd.mm.yyyy". Any part that is not three numeric pieces makes the
                ' line skip, and only the first four characters of the year are used.
                splDate = Trim(v_sfile.Substring(61, 10)).Split(".")

                If splDate.Length <> 3 OrElse Not (IsNumeric(splDate(2)) And IsNumeric(splDate(1)) And IsNumeric(splDate(0))) Then
                    Continue While
                End If
                v_dtExDate = New DateTime(Left(splDate(2), 4), splDate(1), splDate(0))

                ' Keeps only events whose ex-date falls on the declare date.
                If v_dtExDate <> v_dtDeclareDate Then
                    Continue While
                End If

                v_sStockCode = Trim(v_sfile.Substring(0, 6))

                ' The description is read from columns 21 to 61, after the stock code in the first
                ' 6 columns.
                v_sEvt = Trim(v_sfile.Substring(20, 41))

                ' When the description columns are blank, the whole next line is taken as the
                ' description and counted in iRead.
                If v_sEvt = "" Then
                    iRead = iRead + 1
                    v_sfile = sr.ReadLine
                    v_sEvt = Trim(v_sfile)

                End If

                ' The stock must have a position history row with qMasterFlag = 1.
                If Not CheckRecExist("qStockCode", v_sStockCode, "BoDORDAVIOPositionMstHst", " And qMasterFlag=1") Then
                    Continue While
                End If
                ' An existing declaration matches on ex-date, on the business date (not the
                ' declare date) and on Remarks LIKE the description. Single quotes are doubled to
                ' keep the SQL literal intact.
                If CheckRecExist("qStockcode", v_sStockCode, "BoEqtEvtDeclareTrn", " And ExecuteDate='" & Format(v_dtExDate, "dd-MMM-yyyy").ToString & "' And DeclareDate='" & Format(v_dtBoBizDate, "dd-MMM-yyyy").ToString & "' And Remarks Like '" & v_sEvt.Replace("'", "''") & "' ") Then
                    Continue While
                End If

                Dim v_drEvtDecTmp As DsProEqtBo.BoEqtEvtDecTmpRow
                v_drEvtDecTmp = v_dttEvtDecTmp.NewBoEqtEvtDecTmpRow
                ' The ID is stock code, "-", then counter i, which is shared across all stocks.
                ' For example, if "1234-3" already exists in BoEqtEvtDecTmp, i moves to 4 and
                ' "1234-4" is tried.
                v_sEvtID = v_sStockCode & "-" & i

                While CheckRecExist("qEvtID", v_sEvtID, "BoEqtEvtDecTmp")
                    i = i + 1
                    v_sEvtID = v_sStockCode & "-" & i
                End While

                v_drEvtDecTmp.qEvtID = v_sEvtID
                v_drEvtDecTmp.qStockCode = v_sStockCode
                v_drEvtDecTmp.ExDate = v_dtExDate
                v_drEvtDecTmp.DeclareDate = v_dtDeclareDate
                v_drEvtDecTmp.Description = v_sEvt
                v_drEvtDecTmp.FileDate = v_dtFileDate
                v_drEvtDecTmp.KeyInDate = v_dtSysNow
                v_drEvtDecTmp.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                v_drEvtDecTmp.Table.Rows.Add(v_drEvtDecTmp)

                ' Each row is saved at once, so the next ID existence check sees it.
                v_taEvtDec.Update(v_drEvtDecTmp)
                ' i also moves while searching for a free ID, so the count reported in r_sMsg can
                ' exceed the rows written.
                i = i + 1
            End While

            r_sMsg = i & " data captured from Entitlement.Asc."
            v_bStatus = True
            sr.Close()
        Catch ex As Exception
            sr.Close()
            r_sErrMsg = ex.Message
        End Try

        Return v_bStatus
    End Function
    ''' <summary>
    ''' Reads the first worksheet of an XLS workbook from row 2 to the last used row. Column B holds
    ''' the stock, F the ex-date and G the description. Exceptions are rethrown to the caller rather
    ''' than returned as False.
    ''' </summary>
    Private Function ImportDecFrmBernama(v_sPath As String, v_iCycle As Integer, ByRef r_sErrMsg As String, ByRef r_sMsg As String) As Boolean
        Dim v_bStatus = False

        Dim v_dtBursaDate As DateTime
        Dim v_dtFileDate As DateTime
        Dim M_WB As New DevExpress.Spreadsheet.Workbook
        Dim v_taDBproc As New DsProEqtBoTableAdapters.DBProcessTableAdapter
        Dim v_dtExDate As DateTime
        Dim v_dtDeclareDate As DateTime
        Dim v_dttEvtDecTmp As New DsProEqtBo.BoEqtEvtDecTmpDataTable
        Dim v_taEvtDec As New DsProEqtBoTableAdapters.BoEqtEvtDecTmpTableAdapter
        Dim v_sStockCode As String
        Dim v_sEvt As String
        Dim v_sEvtID As String
        Dim v_dtSysNow As New DateTime
        Dim v_dRate As Double
        Dim iNos
        Dim i As Integer
        Dim iCount As Integer
        Dim v_sCountryID As String

        v_sCountryID = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID)

        v_dtBursaDate = GetBoBizDate(v_iCycle)

        ' Formatting as a short date and converting back drops the time of day from the file date.
        v_dtFileDate = FormatDateTime(File.GetLastWriteTime(v_sPath), DateFormat.ShortDate)
        v_taEvtDec.Connection = GetConnection()
        v_taDBproc.Connection = GetConnection()

        v_taDBproc.DeleteByExDateOFileDate(v_dtFileDate, DateAdd(DateInterval.Day, -3, G_dtSysNow()))

        v_dtDeclareDate = WorkDay(v_dtBursaDate, 1, v_sCountryID)

        M_WB.LoadDocument(v_sPath, DevExpress.Spreadsheet.DocumentFormat.Xls)
        ' BottomRowIndex is zero-based, so adding 1 gives the last one-based row number used in
        ' the "F" & n style references.
        iNos = M_WB.Worksheets(0).GetUsedRange().BottomRowIndex + 1
        M_WB.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        Try
            i = 0
            v_dtSysNow = G_dtSysNow()
            For iCount = 2 To iNos
                v_dRate = (iCount / iNos) * 100

                ' A blank ex-date cell gets a fixed early date, so the row drops out at the
                ' declare-date comparison.
                If String.IsNullOrEmpty(M_WB.Worksheets(0).Range("F" & CStr(iCount)).Value.ToString) Then
                    v_dtExDate = New DateTime(1900, 1, 1)
                Else

                    Dim v_sDate As String = ""
                    v_sDate = M_WB.Worksheets(0).Range("F" & CStr(iCount)).Value.ToString
                    Dim v_saDate As String()
                    ' The date is split on "-", or on "/" if that gives fewer than two parts, and
                    ' read as day, month, year. Taking four characters of the year drops any time
                    ' text after it.
                    v_saDate = v_sDate.Split("-")

                    If v_saDate.Count() < 2 Then
                        v_saDate = v_sDate.Split("/")
                    End If

                    v_dtExDate = New DateTime(Left(v_saDate(2), 4), v_saDate(1), v_saDate(0))

                End If

                If v_dtExDate <> v_dtDeclareDate Then
                    Continue For
                End If

                ' ReadStockCode derives the code from the column B text.
                v_sStockCode = ReadStockCode(M_WB.Worksheets(0).Range("B" & CStr(iCount)).Value.ToString)
                v_sEvt = M_WB.Worksheets(0).Range("G" & CStr(iCount)).Value.ToString

                If Not CheckRecExist("qStockCode", v_sStockCode, "BoDORDAVIOPositionMstHst", " And qMasterFlag=1") Then
                    Continue For
                End If

                ' Same duplicate test as the Bloomberg import, but the dates are formatted with
                ' g_DefaultDateFormatString.
                If CheckRecExist("qStockcode", v_sStockCode, "BoEqtEvtDeclareTrn", " And ExecuteDate='" & Format(v_dtExDate, g_DefaultDateFormatString).ToString & "' And DeclareDate='" & Format(v_dtBursaDate, g_DefaultDateFormatString).ToString & "' And Remarks Like '" & v_sEvt.Replace("'", "''") & "' ") Then
                    Continue For
                End If
                Dim v_drEvtDecTmp As DsProEqtBo.BoEqtEvtDecTmpRow
                v_drEvtDecTmp = v_dttEvtDecTmp.NewBoEqtEvtDecTmpRow
                v_sEvtID = v_sStockCode & "-" & i
                While CheckRecExist("qEvtID", v_sEvtID, "BoEqtEvtDecTmp")
                    i = i + 1
                    v_sEvtID = v_sStockCode & "-" & i
                End While
                v_drEvtDecTmp.qEvtID = v_sEvtID
                v_drEvtDecTmp.qStockCode = v_sStockCode
                v_drEvtDecTmp.ExDate = v_dtExDate
                v_drEvtDecTmp.DeclareDate = v_dtDeclareDate
                v_drEvtDecTmp.Description = v_sEvt
                v_drEvtDecTmp.FileDate = v_dtFileDate
                v_drEvtDecTmp.KeyInDate = v_dtSysNow
                v_drEvtDecTmp.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                v_drEvtDecTmp.Table.Rows.Add(v_drEvtDecTmp)
                v_taEvtDec.Update(v_drEvtDecTmp)

                i = i + 1

            Next
            ' The rows were already saved one by one inside the loop; this call runs Update once
            ' more on the whole table.
            v_taEvtDec.Update(v_dttEvtDecTmp)

            r_sMsg = ""

            ' i counts both saved rows and the ID-collision steps.
            r_sMsg = i & " data captured from Bernama"

            v_bStatus = True
        Catch ex As Exception
            ' The exception is rethrown, so r_sErrMsg stays unset and False is never returned from
            ' this path.
            Throw ex
        End Try
        Return v_bStatus

    End Function

End Class
End Namespace
