' Loads outside data into staging tables for the day-end and day-start run. Two private readers
' take corporate-event declarations, one from a comma-separated text file and one from an Excel
' sheet. Each keeps only rows whose ex-date is the next working day after the business date, whose
' stock has a master position record, and which are not already declared. Each kept row is
' inserted into BoEqtEvtDecTmp under a newly probed event ID. The public Import functions build a
' dated file name in the given folder and return False with a message if it is missing; otherwise
' they fill a DataTable shaped like a temporary table, bulk-copy it, then run a stored procedure
' with the date, file path and caller identity.
Imports System.Globalization
Imports System.Transactions
Imports System.IO
Imports DevExpress.Spreadsheet
Imports System.ServiceModel
Imports ValmeLor.MasterFileMaintenance
Imports ValmeLor.DealingTransaction
Imports ValmeLor.ClassEODSOD
Imports ValmeLor.ReportLibrary
Imports ValmeLor.ClassNXLGen
Imports ValmeLor
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports GZipEncoder

Namespace RiskkSvc
Partial Public Class ClassSODEOD
    ''' <summary>
    ''' Returns True whenever the loop finishes and reports the captured count in r_sMsg. It has no
    ''' Catch, so a parse or database exception goes to the caller and r_sErrMsg is left unset.
    ''' </summary>
    Private Function ImportDecFrmBernamaTxt(ByVal v_sPath As String, ByVal v_iCycle As Integer, ByRef r_sErrMsg As String, ByRef r_sMsg As String) As Boolean
        Dim l_asLine() As String
        Dim l_dtBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim l_iRecCnt As Integer = 0
        Dim l_iCaptured As Integer = 0
        Dim l_dtExDate As Date
        Dim l_dtDecDate As Date
        Dim l_dtFileDate As Date
        Dim l_sStockCode As String
        Dim l_sDesc As String
        Dim l_sEvtID As String

        ' The company's country is passed to WorkDay so that the next working day follows that
        ' country's calendar.
        Dim l_sCountryID As String = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

        ' Only rows whose ex-date equals this date are captured. The date is one working day after
        ' the business date for the cycle.
        l_dtDecDate = RiskkUtility.WorkDay(l_dtBizDate, 1, l_sCountryID)

        Dim ta_BoEqtEvtDecTmp As New Global.RiskkSvc.DsProEqtBoTableAdapters.BoEqtEvtDecTmpTableAdapter With {.Connection = RiskkCommon.GetConnection}
        Dim da_BoEqtEvtDecTmp As New DsProEqtBo.BoEqtEvtDecTmpDataTable

        ' The file date is the file's last-write time cut to a date by formatting it as a short
        ' date and parsing it back.
        l_dtFileDate = CDate(FormatDateTime(System.IO.File.GetLastWriteTime(v_sPath), DateFormat.ShortDate))

        ''To Count no of character in text file.
        Dim l_iNoOfChar As Integer
        Dim l_sAllText As String

        Dim l_oParser As New FileIO.TextFieldParser(v_sPath)

        l_sAllText = l_oParser.ReadToEnd()
        l_iNoOfChar = l_sAllText.Count
        l_oParser.Close()
        l_oParser = New FileIO.TextFieldParser(v_sPath)
        l_oParser.TextFieldType = FileIO.FieldType.Delimited
        l_oParser.SetDelimiters(",")
        Dim l_dtsysNow As Date = RiskkUtility.G_dtSysNow

        Try
        While Not l_oParser.EndOfData
            l_asLine = l_oParser.ReadFields
            ' A header row is skipped when its first field reads SYMBOL in any letter case.
            If UCase(l_asLine.GetValue(0).ToString) = "SYMBOL" Then Continue While
            ' An empty ex-date field (the sixth column) gets the placeholder 1 Jan 1900.
            If l_asLine.GetValue(5).ToString = "" Then
                l_dtExDate = New Date(1900, 1, 1)
            Else
                Dim l_sDate As String = ""
                Dim l_sDummy() As String

                l_sDate = l_asLine.GetValue(5).ToString
                ' The ex-date is read as day-month-year and split on "-". If that yields fewer
                ' than two parts, it is split again on "/".
                l_sDummy = l_sDate.Split("-")
                If l_sDummy.Count < 2 Then
                    l_sDummy = l_sDate.Split("/")
                End If
                ' A two-digit year is put in the 2000s, so "05-03-24" becomes 5 Mar 2024.
                If Len(l_sDummy(2)) = 2 Then
                    l_dtExDate = New Date(2000 + CInt(Left(l_sDummy(2), 4)), CInt(l_sDummy(1)), CInt(l_sDummy(0)))
                Else
                    ' Left(..., 4) keeps the year when a time follows it. For example, "05/03/2024
                    ' 00:00:00" gives a third part of "2024 00:00:00", which becomes year 2024.
                    l_dtExDate = New Date(Left(l_sDummy(2), 4), CInt(l_sDummy(1)), CInt(l_sDummy(0)))
                End If
            End If

            If l_dtExDate = l_dtDecDate Then
                l_sStockCode = l_asLine.GetValue(1).ToString
                l_sDesc = l_asLine.GetValue(6).ToString
                ' Only stocks that have a master record (qMasterFlag=1) in
                ' BoDORDAVIOPositionMstHst are captured.
                If RiskkUtility.CheckRecExist("qStockCode", l_sStockCode, "BoDORDAVIOPositionMstHst", " And qMasterFlag=1") Then
                    ' Skips an event already in BoEqtEvtDeclareTrn with the same execute date, the
                    ' business date as declare date, and matching remarks. Single quotes in the
                    ' description are doubled to keep the SQL literal intact. Because the
                    ' description is used as a LIKE pattern, any wildcard characters in it act as
                    ' wildcards.
                    If Not RiskkUtility.CheckRecExist("qStockcode", l_sStockCode, "BoEqtEvtDeclareTrn", " And ExecuteDate='" & Format(l_dtExDate, g_DefaultDateFormatString) & "' And DeclareDate='" & Format(l_dtBizDate, g_DefaultDateFormatString) & "' And Remarks Like '" & Replace(l_sDesc, "'", "''") & "' ") Then

                        Dim dr_BoEqtEvtDecTmp As DsProEqtBo.BoEqtEvtDecTmpRow = da_BoEqtEvtDecTmp.NewBoEqtEvtDecTmpRow

                        ' The first candidate ID is stock code, dash, counter, such as "1234-0".
                        ' While that ID exists in BoEqtEvtDecTmp, the counter rises and the ID is
                        ' rebuilt without the dash ("12341", "12342", ...). The counter carries
                        ' over to later rows.
                        l_sEvtID = l_sStockCode & "-" & l_iRecCnt
                        While RiskkUtility.CheckRecExist("qEvtID", l_sEvtID, "BoEqtEvtDecTmp", "")
                            l_iRecCnt += 1
                            l_sEvtID = l_sStockCode & l_iRecCnt
                        End While
                        dr_BoEqtEvtDecTmp.qEvtID = l_sEvtID
                        dr_BoEqtEvtDecTmp.qStockCode = l_sStockCode
                        dr_BoEqtEvtDecTmp.ExDate = l_dtExDate
                        dr_BoEqtEvtDecTmp.DeclareDate = l_dtDecDate
                        dr_BoEqtEvtDecTmp.Description = l_sDesc
                        dr_BoEqtEvtDecTmp.FileDate = l_dtFileDate
                        dr_BoEqtEvtDecTmp.KeyInDate = l_dtsysNow
                        ' KeyInBy is the WCF caller's identity, so this must run inside a service
                        ' call that has a security context.
                        dr_BoEqtEvtDecTmp.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        dr_BoEqtEvtDecTmp.Table.Rows.Add(dr_BoEqtEvtDecTmp)
                        ' Each row is written at once, so the ID probe for later rows in this same
                        ' run sees it.
                        ta_BoEqtEvtDecTmp.Update(dr_BoEqtEvtDecTmp)
                        ' Both counters rise. l_iRecCnt feeds the next event ID and l_iCaptured
                        ' feeds the message.
                        l_iRecCnt += 1
                        l_iCaptured += 1
                    End If
                End If
            End If
        End While
        Finally
            ' The parser is closed even when an exception leaves the loop.
            l_oParser.Close()
        End Try
        r_sMsg = l_iCaptured & " data captured from Bernama"
        Return True
    End Function

    ''' <summary>
    ''' Same capture rules as the text-file reader, but the data comes from the first worksheet of
    ''' an .xls file. Here exceptions are caught: the method returns False and puts the exception
    ''' message in r_sErrMsg.
    ''' </summary>
    Private Function ImportDecFrmLabRe(ByVal v_sPath As String, ByVal v_iCycle As Integer, ByRef r_sErrMsg As String, ByRef r_sMsg As String) As Boolean
        Dim l_bFlag As Boolean = False
        Dim l_dtBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim l_oWorkBook As New Workbook
        Dim ta_DBProcess As New DsProEqtBoTableAdapters.DBProcessTableAdapter
        Dim l_dtExDate As Date
        Dim l_dtDecDate As Date
        Dim l_dtFileDate As Date
        Dim da_BoEqtEvtDecTmp As New DsProEqtBo.BoEqtEvtDecTmpDataTable
        Dim ta_BoEqtEvtDecTmp As New DsProEqtBoTableAdapters.BoEqtEvtDecTmpTableAdapter
        Dim l_sStockCode As String
        Dim l_sDesc As String
        Dim l_sEvtID As String
        Dim l_iFileRow As Integer
        Dim l_iRecCnt As Integer = 0

        Dim l_sCountryID As String = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
        Dim l_Row As Integer = 0

        l_dtFileDate = CDate(FormatDateTime(System.IO.File.GetLastWriteTime(v_sPath), DateFormat.ShortDate))

        ta_BoEqtEvtDecTmp.Connection = RiskkCommon.GetConnection
        ta_DBProcess.Connection = RiskkCommon.GetConnection
        ' Before the import, clears rows through the DBProcess adapter, passing the file date and
        ' a cutoff three days before the system time.
        ta_DBProcess.DeleteByExDateOFileDate(l_dtFileDate, DateAdd(DateInterval.Day, -3, RiskkUtility.G_dtSysNow))
        l_dtDecDate = RiskkUtility.WorkDay(l_dtBizDate, 1, l_sCountryID)
        l_oWorkBook.LoadDocument(v_sPath, DocumentFormat.Xls)
        l_oWorkBook.Options.Culture = CultureInfo.CurrentCulture
        Try
            Dim l_iCount As Integer = 0
            Dim l_iTotRec As Integer
            Dim l_dtsysNow As Date = RiskkUtility.G_dtSysNow

            ' Helper formulas in Z1 and Z2 count non-blank cells in column B, all of it and rows 1
            ' to 3. Calculate evaluates them before they are read.
            l_oWorkBook.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(B:B))"
            l_oWorkBook.Worksheets(0).Range("Z2").Formula = "=COUNTA(RANGE(B1:B3))"

            l_oWorkBook.Worksheets(0).Calculate()
            ' The last data row is the column-B count minus the top-three count plus 3. For
            ' example, 3 filled header cells and 50 data cells give 53 - 3 + 3 = 53, so rows 4 to
            ' 53 are read. This relies on column B having no gaps.
            l_iTotRec = CInt(l_oWorkBook.Worksheets(0).Range("Z1").Value.ToString) - CInt(l_oWorkBook.Worksheets(0).Range("Z2").Value.ToString) + 3
            For l_Row = 4 To l_iTotRec
                Dim l_dPercnt As Double = l_Row / l_iTotRec * 100
                ' An empty column-F cell gets the placeholder ex-date 1 Jan 1900.
                If l_oWorkBook.Worksheets(0).Range("F" & l_Row).Value.ToString = Nothing Then
                    l_dtExDate = New Date(1900, 1, 1)
                Else
                    Dim l_sDate As String = ""
                    Dim l_sDummy() As String

                    l_sDate = l_oWorkBook.Worksheets(0).Range("F" & l_Row).Value.ToString
                    l_sDummy = l_sDate.Split("-")
                    If l_sDummy.Count < 2 Then
                        l_sDummy = l_sDate.Split("/")
                    End If
                    ' Column F is read as day-month-year with the year cut to four characters.
                    ' Unlike the text reader, a two-digit year is not moved into the 2000s here.
                    l_dtExDate = New Date(Left(l_sDummy(2), 4), CInt(l_sDummy(1)), CInt(l_sDummy(0)))
                End If

                If l_dtExDate = l_dtDecDate Then
                    ' The stock code comes from column D through ReadStockCode, and the
                    ' description from column E.
                    l_sStockCode = ReadStockCode(l_oWorkBook.Worksheets(0).Range("D" & l_Row).Value.ToString)
                    l_sDesc = l_oWorkBook.Worksheets(0).Range("E" & l_Row).Value.ToString
                    If RiskkUtility.CheckRecExist("qStockCode", l_sStockCode, "BoDORDAVIOPositionMstHst", " And qMasterFlag=1") Then
                        If Not RiskkUtility.CheckRecExist("qStockcode", l_sStockCode, "BoEqtEvtDeclareTrn", " And ExecuteDate='" & Format(l_dtExDate, g_DefaultDateFormatString) & "' And DeclareDate='" & Format(l_dtBizDate, g_DefaultDateFormatString) & "' And Remarks Like '" & Replace(l_sDesc, "'", "''") & "' ") Then
                            Dim dr_BoEqtEvtDecTmp As DsProEqtBo.BoEqtEvtDecTmpRow = da_BoEqtEvtDecTmp.NewBoEqtEvtDecTmpRow

                            ' Same ID probing as the text reader, with l_iCount as the counter.
                            ' l_iRecCnt counts only the rows inserted.
                            l_sEvtID = l_sStockCode & "-" & l_iCount
                            While RiskkUtility.CheckRecExist("qEvtID", l_sEvtID, "BoEqtEvtDecTmp", "")
                                l_iCount += 1
                                l_sEvtID = l_sStockCode & l_iCount
                            End While
                            dr_BoEqtEvtDecTmp.qEvtID = l_sEvtID
                            dr_BoEqtEvtDecTmp.qStockCode = l_sStockCode
                            dr_BoEqtEvtDecTmp.ExDate = l_dtExDate
                            dr_BoEqtEvtDecTmp.DeclareDate = l_dtDecDate
                            dr_BoEqtEvtDecTmp.Description = l_sDesc
                            dr_BoEqtEvtDecTmp.FileDate = l_dtFileDate
                            dr_BoEqtEvtDecTmp.KeyInDate = l_dtsysNow
                            dr_BoEqtEvtDecTmp.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            dr_BoEqtEvtDecTmp.Table.Rows.Add(dr_BoEqtEvtDecTmp)
                            ta_BoEqtEvtDecTmp.Update(dr_BoEqtEvtDecTmp)
                            l_iCount += 1
                            l_iRecCnt += 1
                        End If
                    End If
                End If
                ta_BoEqtEvtDecTmp.Update(da_BoEqtEvtDecTmp)
            Next
            ' The message reports the rows inserted, in the same wording the text reader uses.
            r_sMsg = l_iRecCnt & " data captured from Bernama"
            l_bFlag = True
        Catch ex As Exception
            r_sErrMsg = ex.Message
        End Try
        Return l_bFlag
    End Function


    ''' <summary>
    ''' This bulk-copies the prepared CSV into BoDORDAVIOTempPriceSCBVCAM, then runs the stored procedure
    ''' for the price date.
    ''' </summary>
    Public Function ImportPriceBulkTorvatorSCBPrice(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                               ByVal v_iProcess As Integer,
                                               ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        ' The business date can be replaced by ov_dtReUploadPriceDate as described below. That
        ' date names the file and goes to the stored procedure.
        Dim l_dtBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim l_sFilePath As String, l_sFileFormat As String
        Dim l_bError As Boolean = False

        ' An omitted argument (1 Jan 0001) or 1 Jan 1900 keeps the business date; any other
        ' value becomes the price date.
        If ov_dtReUploadPriceDate <> Date.MinValue And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            l_dtBizDate = ov_dtReUploadPriceDate
        End If

        ' The date goes into the file name as yyyyMMdd: 5 Mar 2024 gives "SCBP20240305.xlsx" in
        ' the given folder.
        l_sFilePath = v_sLocaNFile & "\" & "SCBP" & Format(l_dtBizDate, "yyyyMMdd") & ".xlsx"
        l_sFileFormat = v_sLocaNFile & "\Format\" & "workingPriceSCB.csv"

        r_sMesg = ""

        ' A missing file returns False. v_iProcess 0 and 1 choose different messages; any other
        ' value leaves r_sMesg empty.
        If Not File.Exists(l_sFilePath) Then
            If v_iProcess = 0 Then
                r_sMesg = "SCB Price File does not exist. " & l_sFilePath
            End If

            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & l_sFilePath
            End If
            Return l_bError
        Else
            Try

                ' The DataTable takes the schema of BoDORDAVIOTempPriceSCBVCAM. CSV fields are
                ' copied by position, so a line with more fields than the table has columns
                ' throws.
                Dim l_dtTable As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceSCBVCAM")

                Using l_oReader As New FileIO.TextFieldParser(l_sFileFormat)
                    l_oReader.TextFieldType = FileIO.FieldType.Delimited
                    l_oReader.SetDelimiters(",")

                    Dim l_sCurrentRow() As String

                    While Not l_oReader.EndOfData
                        l_sCurrentRow = l_oReader.ReadFields

                        ''You read each line of data from the file
                        Dim l_oAddRow As DataRow = l_dtTable.NewRow
                        For l_iColCnt = 0 To l_sCurrentRow.Length - 1
                            l_oAddRow(l_iColCnt) = l_sCurrentRow(l_iColCnt)
                        Next

                        l_dtTable.Rows.Add(l_oAddRow)
                    End While
                End Using

                ' The table is bulk-copied before the stored procedure runs, so the procedure
                ' works on the freshly loaded rows.
                RiskkUtility.BcpIntoDBTable(l_dtTable, "BoDORDAVIOTempPriceSCBVCAM", True, False)
                Dim ta_CommandTimeout As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertTORVATOR_SCBPriceTableAdapter
                ta_CommandTimeout.Connection = RiskkCommon.GetConnection
                ' Allows up to 300 seconds for the stored procedure.
                ta_CommandTimeout.CommandTimeout = 300
                ta_CommandTimeout.GetDataPriceTorvatorSCB(l_dtBizDate, l_sFileFormat, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                r_sMesg = l_sFilePath & " Uploaded"
                ' True means the upload succeeded; the caller reads it as success even though the
                ' variable is named l_bError.
                l_bError = True
            Catch ex As Exception
                r_sErrMesg = ex.Message
                ' On failure, the exception text goes to r_sErrMesg and a hint naming the file
                ' goes to r_sMesg, and the method returns False.
                r_sMesg = "Error : " & l_sFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."

            End Try

            Return l_bError
        End If

    End Function

    ''' <summary>
    ''' This matches ImportPriceBulkTorvatorSCBPrice but takes the date directly and ignores
    ''' v_iCycle and ov_dtReUploadPriceDate. It does not clear r_sMesg on entry.
    ''' </summary>
    Public Function ImportPriceBulkTorvatorSCBPriceTranProc(ByVal v_iCycle As Integer, ByVal dtProcessDate As Date, ByVal v_sLocaNFile As String,
                                               ByVal v_iProcess As Integer,
                                               ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        ' The given process date names the file and goes to the procedure. v_iCycle and
        ' ov_dtReUploadPriceDate play no part.
        Dim l_dtBizDate As Date = dtProcessDate
        Dim l_sFilePath As String, l_sFileFormat As String
        Dim l_bError As Boolean = False

        l_sFilePath = v_sLocaNFile & "\" & "SCBP" & Format(l_dtBizDate, "yyyyMMdd") & ".xlsx"
        l_sFileFormat = v_sLocaNFile & "\Format\" & "workingPriceSCB.csv"

        If Not File.Exists(l_sFilePath) Then
            If v_iProcess = 0 Then
                ' The "0|" prefix marks an abort in this message, unlike the plain text of the
                ' other imports.
                r_sMesg = "0|Abort! SCB Price File does not exist."
            End If

            If v_iProcess = 1 Then
                ' The folder path is put in front of the skip message with no separator.
                r_sMesg = Trim(v_sLocaNFile) & "Process Skip! Price Date is not equal to Biz Date."
            End If
            Return l_bError
        Else
            Try

                Dim l_dtTable As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceSCBVCAM")

                Using l_oReader As New FileIO.TextFieldParser(l_sFileFormat)
                    l_oReader.TextFieldType = FileIO.FieldType.Delimited
                    l_oReader.SetDelimiters(",")

                    Dim l_sCurrentRow() As String

                    While Not l_oReader.EndOfData
                        l_sCurrentRow = l_oReader.ReadFields

                        ''You read each line of data from the file
                        Dim l_oAddRow As DataRow = l_dtTable.NewRow
                        For l_iColCnt = 0 To l_sCurrentRow.Length - 1
                            l_oAddRow(l_iColCnt) = l_sCurrentRow(l_iColCnt)
                        Next

                        l_dtTable.Rows.Add(l_oAddRow)
                    End While
                End Using

                RiskkUtility.BcpIntoDBTable(l_dtTable, "BoDORDAVIOTempPriceSCBVCAM", True, False)
                Dim ta_CommandTimeout As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertTORVATOR_SCBPriceTableAdapter
                ta_CommandTimeout.Connection = RiskkCommon.GetConnection
                ta_CommandTimeout.CommandTimeout = 300
                ta_CommandTimeout.GetDataPriceTorvatorSCB(l_dtBizDate, l_sFileFormat, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                r_sMesg = l_sFilePath & " Uploaded"
                l_bError = True
            Catch ex As Exception
                ' Errors are rethrown to the caller instead of being written to r_sErrMesg.
                Throw ex
            End Try

            Return l_bError
        End If

    End Function

    ''' <summary>
    ''' Loads a dated Bursa Station price .xls. It is resaved as a CSV working copy, bulk-copied
    ''' into TmpBursaStation, and then the price stored procedure runs. Returns True only when all
    ''' of these steps succeed.
    ''' </summary>
    Public Function ImportPriceBulkBursaStation(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                               ByVal v_iProcess As Integer,
                                               ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim l_dtBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim l_sFilePath As String, l_sWorkingFilePath As String, l_sFileFormat As String
        Dim l_bError As Boolean = False
        Dim l_oWorkBook As New Workbook

        If ov_dtReUploadPriceDate <> Date.MinValue And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            l_dtBizDate = ov_dtReUploadPriceDate
        End If

        ' The date is formatted as ddMMyyyy: 5 Mar 2024 gives "P05032024.xls".
        l_sFilePath = v_sLocaNFile & "\" & "P" & Format(l_dtBizDate, "ddMMyyyy") & ".xls"
        ' The working CSV is overwritten on every run and then parsed in place of the .xls file.
        l_sWorkingFilePath = v_sLocaNFile & "\Format\" & "workingPriceBS.csv"

        r_sMesg = ""

        If Not File.Exists(l_sFilePath) Then
            ' A missing file returns False. v_iProcess 0 and 1 choose the message; other values
            ' leave it empty.
            If v_iProcess = 0 Then
                r_sMesg = "Bursa Station Price File does not exist." & l_sFilePath
            End If

            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date." & l_sFilePath
            End If
            Return l_bError
        Else
            Try
                l_oWorkBook.LoadDocument(l_sFilePath, DocumentFormat.Xls)
                l_oWorkBook.Options.Culture = CultureInfo.CurrentCulture
                ' Before the CSV export, column A gets a text number format that puts a literal
                ' apostrophe before each value.
                l_oWorkBook.Worksheets(0).Range("A:A").NumberFormat = """'""@"
                ' Column F is cleared, so that column is exported empty.
                l_oWorkBook.Worksheets(0).Range("F:F").ClearContents()
                l_oWorkBook.SaveDocument(l_sWorkingFilePath, DocumentFormat.Csv)
                ' TmpBursaStation is also the staging table for the Bursa Station indices import
                ' below.
                Dim l_dtTable As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpBursaStation")

                Using l_oReader As New FileIO.TextFieldParser(l_sWorkingFilePath)
                    l_oReader.TextFieldType = FileIO.FieldType.Delimited
                    l_oReader.SetDelimiters(",")

                    Dim l_sCurrentRow() As String

                    While Not l_oReader.EndOfData
                        l_sCurrentRow = l_oReader.ReadFields

                        ''You read each line of data from the file
                        Dim l_oAddRow As DataRow = l_dtTable.NewRow
                        For l_iColCnt = 0 To l_sCurrentRow.Length - 1
                            l_oAddRow(l_iColCnt) = l_sCurrentRow(l_iColCnt)
                        Next

                        l_dtTable.Rows.Add(l_oAddRow)
                    End While
                End Using

                ' Bulk copy first, then the price procedure, which gets the date, the working CSV
                ' path and the caller identity.
                RiskkUtility.BcpIntoDBTable(l_dtTable, "TmpBursaStation", True, False)
                Dim ta_CommandTimeout As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBursaStationPriceTableAdapter
                ta_CommandTimeout.Connection = RiskkCommon.GetConnection
                ' Allows up to 300 seconds for the stored procedure.
                ta_CommandTimeout.CommandTimeout = 300
                ta_CommandTimeout.GetDataPriceBursaStation(l_dtBizDate, l_sWorkingFilePath, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                r_sMesg = l_sFilePath & " Uploaded"
                l_bError = True
            Catch ex As Exception
                r_sErrMesg = ex.Message
                r_sMesg = "Error : " & l_sFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."

            End Try

            Return l_bError
        End If

    End Function

    ''' <summary>
    ''' Same flow as the Bursa Station price import, but for the dated indices file, its own working
    ''' CSV and the indices stored procedure.
    ''' </summary>
    Public Function ImportIndicesBulkBursaStation(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                               ByVal v_iProcess As Integer,
                                               ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim l_dtBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim l_sFilePath As String, l_sWorkingFilePath As String, l_sFileFormat As String
        Dim l_bError As Boolean = False
        Dim l_oWorkBook As New Workbook

        If ov_dtReUploadPriceDate <> Date.MinValue And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            l_dtBizDate = ov_dtReUploadPriceDate
        End If


        ' The date is formatted as ddMMyyyy: 5 Mar 2024 gives "I05032024.xls".
        l_sFilePath = v_sLocaNFile & "\" & "I" & Format(l_dtBizDate, "ddMMyyyy") & ".xls"
        l_sWorkingFilePath = v_sLocaNFile & "\Format\" & "workingIndexBS.csv"

        r_sMesg = ""

        ' A missing file returns False. v_iProcess 0 and 1 choose the message; other values leave
        ' it empty.
        If Not File.Exists(l_sFilePath) Then
            If v_iProcess = 0 Then
                r_sMesg = "Bursa Station Indices File does not exist. " & l_sFilePath
            End If

            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Indices Date is not equal to Biz Date. " & l_sFilePath
            End If
            Return l_bError
        Else
            Try

                l_oWorkBook.LoadDocument(l_sFilePath, DocumentFormat.Xls)
                l_oWorkBook.Options.Culture = CultureInfo.CurrentCulture
                ' Writes the text "Test" into E1, so the first CSV line carries a value in the
                ' fifth column.
                l_oWorkBook.Worksheets(0).Range("E1").Value = "Test"
                ' The workbook is saved over workingIndexBS.csv under the Format folder, and that
                ' copy is what gets parsed.
                l_oWorkBook.SaveDocument(l_sWorkingFilePath, DocumentFormat.Csv)

                Dim l_dtTable As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpBursaStation")

                Using l_oReader As New FileIO.TextFieldParser(l_sWorkingFilePath)
                    l_oReader.TextFieldType = FileIO.FieldType.Delimited
                    l_oReader.SetDelimiters(",")

                    Dim l_sCurrentRow() As String

                    While Not l_oReader.EndOfData
                        l_sCurrentRow = l_oReader.ReadFields

                        ''You read each line of data from the file
                        Dim l_oAddRow As DataRow = l_dtTable.NewRow
                        For l_iColCnt = 0 To l_sCurrentRow.Length - 1
                            l_oAddRow(l_iColCnt) = l_sCurrentRow(l_iColCnt)
                        Next

                        l_dtTable.Rows.Add(l_oAddRow)
                    End While

                End Using

                ' Bulk-copies into the same TmpBursaStation table the price import uses, then
                ' calls the indices procedure with the date, working CSV path and caller identity.
                RiskkUtility.BcpIntoDBTable(l_dtTable, "TmpBursaStation", True, False)
                Dim ta_CommandTimeout As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertBursaStationIndicesTableAdapter
                ta_CommandTimeout.Connection = RiskkCommon.GetConnection
                ta_CommandTimeout.CommandTimeout = 300
                ta_CommandTimeout.GetDataIndicesBursaStation(l_dtBizDate, l_sWorkingFilePath, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                r_sMesg = l_sFilePath & " Uploaded"
                l_bError = True
            Catch ex As Exception
                ' On failure, the exception text goes to r_sErrMesg, a file-data hint goes to
                ' r_sMesg, and the method returns False.
                r_sErrMesg = ex.Message
                r_sMesg = "Error : " & l_sFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."

            End Try

            Return l_bError
        End If

    End Function

    ''' <summary>
    ''' Loads a dated indices CSV straight into TmpPriceBursaSTMB, with no workbook conversion, then
    ''' runs the indices stored procedure. Returns True on success.
    ''' </summary>
    Public Function ImportIndicesBulkNVSTMB(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                               ByVal v_iProcess As Integer,
                                               ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim l_dtBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim l_sFilePath As String
        Dim l_bError As Boolean = False

        If ov_dtReUploadPriceDate <> Date.MinValue And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            l_dtBizDate = ov_dtReUploadPriceDate
        End If


        ' The date is formatted as ddMMyyyy: 5 Mar 2024 gives "INDICES05032024.csv".
        l_sFilePath = v_sLocaNFile & "\" & "INDICES" & Format(l_dtBizDate, "ddMMyyyy") & ".csv"
        r_sMesg = ""

        ' A missing file returns False. v_iProcess 0 and 1 choose the message; other values leave
        ' r_sMesg empty.
        If Not File.Exists(l_sFilePath) Then
            If v_iProcess = 0 Then
                r_sMesg = "NextView Indices File does not exist. " & l_sFilePath
            End If

            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Indices Date is not equal to Biz Date. " & l_sFilePath
            End If
            Return l_bError
        Else
            Try

                ' The DataTable takes the schema of TmpPriceBursaSTMB, and CSV fields fill its
                ' columns by position.
                Dim l_dtTable As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpPriceBursaSTMB")

                Using l_oReader As New FileIO.TextFieldParser(l_sFilePath)
                    l_oReader.TextFieldType = FileIO.FieldType.Delimited
                    l_oReader.SetDelimiters(",")

                    Dim l_sCurrentRow() As String

                    While Not l_oReader.EndOfData
                        l_sCurrentRow = l_oReader.ReadFields

                        ''You read each line of data from the file
                        Dim l_oAddRow As DataRow = l_dtTable.NewRow
                        For l_iColCnt = 0 To l_sCurrentRow.Length - 1
                            l_oAddRow(l_iColCnt) = l_sCurrentRow(l_iColCnt)
                        Next

                        l_dtTable.Rows.Add(l_oAddRow)
                    End While

                End Using

                ' The staging table is filled before the procedure runs, and the procedure gets
                ' the original CSV path.
                RiskkUtility.BcpIntoDBTable(l_dtTable, "TmpPriceBursaSTMB", True, False)
                Dim ta_CommandTimeout As New Global.RiskkSvc.dsSDFSODEODTableAdapters.sp_BulkInsertNextViewIndicesSTMBTableAdapter
                ta_CommandTimeout.Connection = RiskkCommon.GetConnection
                ta_CommandTimeout.CommandTimeout = 300
                ta_CommandTimeout.GetDataIndicesNextView(l_dtBizDate, l_sFilePath, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                r_sMesg = l_sFilePath & " Uploaded"
                l_bError = True
            Catch ex As Exception
                ' On failure, the exception text goes to r_sErrMesg, a file-data hint goes to
                ' r_sMesg, and the method returns False.
                r_sErrMesg = ex.Message
                r_sMesg = "Error : " & l_sFilePath & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."

            End Try

            Return l_bError
        End If

    End Function


End Class
End Namespace
