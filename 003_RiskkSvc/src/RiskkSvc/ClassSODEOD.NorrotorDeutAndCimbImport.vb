' Loads daily fund files from configured folders into staging tables, then runs stored procedures
' that move the staged data on by fund and business date. Each routine reads its upload
' configuration rows (folder, file stem, fund code) by a counterparty code and builds a dated file
' name from the business date. It skips the header line, parses the remaining rows into a
' DataTable shaped like the staging table, and passes that table to RiskkUtility.BcpIntoDBTable.
' After each file, a history-insert procedure runs for that row's fund code and date; after all
' rows, one update procedure runs for the date. Spreadsheet sources are first reshaped with
' DevExpress workbooks into working CSV files, which are then parsed the same way.
Imports System.IO
Imports System.Data.SqlClient 'Bcp
Imports RiskkSvc.ClassXMLv2
Imports ValmeLor
Imports RiskkSvc.RiskkCommon
Imports DevExpress.Spreadsheet
Imports System.Globalization

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Imports one CSV per configuration row, named FilePath\FileName_yyyyMMdd.csv. A row with
    ''' FileName Px gives Px_ followed by the eight year, month and day digits and .csv. Returns
    ''' True with a CRLF-separated status log in r_sMesg, or False with the exception text in
    ''' r_sErrMesg.
    ''' </summary>
    Public Shared Function ImportTmpNorrotorDeut(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim l_dtBoBizDate As Date
        Dim l_sFilePath As String
        Dim l_bRet As Boolean = False
        ' Selects which configuration rows apply; each row supplies a folder, a file stem and a
        ' fund code.
        Dim l_sCpCode As String = "Deutsche"
        Dim l_dtBoAAAUTPriceUploadSdf As New dsSDFSODEOD.BoAAAUTPriceUploadSdfDataTable
        Dim l_taBoAAAUTPriceUploadSdf As New dsSDFSODEODTableAdapters.BoAAAUTPriceUploadSdfTableAdapter()
        l_taBoAAAUTPriceUploadSdf.Connection = GetConnection()
        Dim l_dtsp_InsIntotmpNorrotorDeutHst As New dsSDFSODEOD.sp_InsIntotmpNorrotorDeutHstDataTable
        Dim l_tasp_InsIntotmpNorrotorDeutHst As New dsSDFSODEODTableAdapters.sp_InsIntotmpNorrotorDeutHstTableAdapter
        l_tasp_InsIntotmpNorrotorDeutHst.Connection = GetConnection()
        Dim l_sMesg As String = ""

        l_dtBoBizDate = v_dtBoBizDate
        ' An empty result leaves the loop unrun. The update procedure still runs for the date, and
        ' r_sMesg comes back empty.
        l_dtBoAAAUTPriceUploadSdf = l_taBoAAAUTPriceUploadSdf.GetDataByCpCode(l_sCpCode)
        Try
            For il_int = 0 To l_dtBoAAAUTPriceUploadSdf.Rows.Count - 1
                l_sFilePath = l_dtBoAAAUTPriceUploadSdf(il_int).FilePath & "\" & l_dtBoAAAUTPriceUploadSdf(il_int).FileName & "_" & Format(l_dtBoBizDate, "yyyyMMdd") & ".csv"
                ' A missing file is only logged and the loop moves on, so one absent fund file
                ' stops neither the other files nor the final update.
                If Not File.Exists(l_sFilePath) Then
                    l_sMesg = l_sMesg + "File Missing. " + l_sFilePath + " Not Processed" & Chr(13) + Chr(10)
                Else
                    Dim obj As New DataTable
                    ' The empty table takes its columns from the staging table, and fields are
                    ' filled by position, so the CSV column order must match the table's. A record
                    ' with more fields than columns makes Item(i) throw, which ends the whole
                    ' import in the Catch.
                    obj = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorDeut")
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePath)
                        objReader.TextFieldType = FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        ' The first record is the header and is dropped; each later record becomes
                        ' one row.
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If
                            Dim r As DataRow = obj.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                ' Each field goes in as text. A non-string column accepts it only
                                ' if it converts, otherwise the assignment throws. Columns past
                                ' the record's last field are left unset.
                                r.Item(i) = currentRow(i)
                            Next
                            obj.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(obj, "tmpNorrotorDeut", True, False)
                    ' Runs the history-insert procedure for this fund and date right after the
                    ' load, before the next row's file is loaded into the same staging table. The
                    ' returned table is not kept.
                    l_tasp_InsIntotmpNorrotorDeutHst.GetData(l_dtBoBizDate, l_dtBoAAAUTPriceUploadSdf(il_int).qFundCode)
                    l_sMesg = l_sMesg + "File Uploaded. " + l_sFilePath + " Processed" & Chr(13) + Chr(10)
                End If
            Next
            Dim l_dtsp_UpdFrmtmpNorrotorDeutHst As New dsSDFSODEOD.sp_UpdFrmtmpNorrotorDeutHstDataTable
            Dim l_tasp_UpdFrmtmpNorrotorDeutHst As New dsSDFSODEODTableAdapters.sp_UpdFrmtmpNorrotorDeutHstTableAdapter
            l_tasp_UpdFrmtmpNorrotorDeutHst.Connection = GetConnection()
            ' Runs once, after every configuration row has been handled, whether or not any file
            ' was found.
            l_tasp_UpdFrmtmpNorrotorDeutHst.GetData(l_dtBoBizDate)

            ' Status lines reach the caller only here, on success; the Catch replaces them with a
            ' single error line.
            r_sMesg = l_sMesg
            l_bRet = True

        Catch ex As Exception
            Call ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportTmpNorrotorDeut - ")
            r_sErrMesg = ex.Message
            ' l_sFilePath still holds the last path built, so the message names the file being
            ' worked on when the exception rose.
            r_sMesg = "Error : " + l_sFilePath + " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return l_bRet

    End Function

    ''' <summary>
    ''' Handles five configuration groups in turn, each read by its own counterparty code from the
    ''' same configuration table. The first group is a spreadsheet holding equity and NAV sheets;
    ''' the other four are dated CSVs for equity, NAV, cash and bond. Every group shares one
    ''' history-insert adapter, and one UpdatePrice call for the date closes the run.
    ''' </summary>
    Public Shared Function ImportTmpNorrotorCIMB(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim l_dtBoBizDate As Date
        Dim l_sFilePath As String
        Dim l_bRet As Boolean = False
        Dim l_sCpCode As String = "CIMB"
        Dim l_dtBoAAAUTPriceUploadSdf As New dsSDFSODEOD.BoAAAUTPriceUploadSdfDataTable
        Dim l_taBoAAAUTPriceUploadSdf As New dsSDFSODEODTableAdapters.BoAAAUTPriceUploadSdfTableAdapter
        Dim l_tasp_InsIntotmpNorrotorCIMBHst As New dsSDFSODEOD.sp_InsIntotmpNorrotorCIMBHstDataTable
        Dim l_taBoAAAUTPriceUploadSdf1 As New dsSDFSODEODTableAdapters.sp_InsIntotmpNorrotorCIMBHstTableAdapter


        l_taBoAAAUTPriceUploadSdf.Connection = GetConnection()
        l_taBoAAAUTPriceUploadSdf1.Connection = GetConnection()
        Dim sheetNameEQCSV1 As String = "EQ CSV"
        Dim sheetNameNAVCSV As String = "NAV CSV"
        Dim l_sMesg As String = ""

        l_dtBoBizDate = v_dtBoBizDate
        ' First group: spreadsheet sources, one per configuration row.
        l_dtBoAAAUTPriceUploadSdf = l_taBoAAAUTPriceUploadSdf.GetDataByCpCode(l_sCpCode)
        Dim sheetExist As Boolean
        Try
            For il_int = 0 To l_dtBoAAAUTPriceUploadSdf.Rows.Count - 1
                Dim l_sFilePath1 = l_dtBoAAAUTPriceUploadSdf(il_int).FilePath
                ' ddMMMyy gives two day digits, the month's abbreviated name in the current
                ' culture and two year digits, so the file names depend on the machine's culture.
                ' The .csv and NAV.csv paths built next are outputs written below, not inputs.
                l_sFilePath = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(il_int).FileName & "_" & Format(l_dtBoBizDate, "ddMMMyy") & ".xls"
                Dim l_sFilePathCsvEmil As String = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(il_int).FileName & "_" & Format(l_dtBoBizDate, "ddMMMyy") & ".csv"
                Dim l_sFilePathCsvNAV As String = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(il_int).FileName & "_" & Format(l_dtBoBizDate, "ddMMMyy") & "NAV.csv"
                Dim ext As String = "xls"
                ' Tries .xls first, then .xlsx; ext records which one matched so the matching
                ' loader format is used. If neither exists, the logged path is the .xlsx one.
                If Not File.Exists(l_sFilePath) Then
                    l_sFilePath = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(il_int).FileName & "_" & Format(l_dtBoBizDate, "ddMMMyy") & ".xlsx"
                    ext = "xlsx"
                End If
                If Not File.Exists(l_sFilePath) Then
                    l_sMesg = l_sMesg + "File Missing. " + l_sFilePath + " Not Processed" & Chr(13) + Chr(10)
                Else
                    ' The first workbook holds the source; the other two receive the equity sheet
                    ' and the NAV sheet, so each can be saved as its own CSV.
                    Dim wb As New DevExpress.Spreadsheet.Workbook
                    Dim wbEqtEmail As New DevExpress.Spreadsheet.Workbook
                    Dim wbNavEmail As New DevExpress.Spreadsheet.Workbook
                    If ext = "xls" Then
                        wb.LoadDocument(l_sFilePath, DocumentFormat.Xls)
                    End If
                    If ext = "xlsx" Then
                        wb.LoadDocument(l_sFilePath, DocumentFormat.Xlsx)
                    End If
                    ' Set after LoadDocument, so it plays no part in reading the source; it
                    ' applies to the three workbooks from here on, including the CSV saves.
                    wb.Options.Culture = CultureInfo.CurrentCulture
                    wbEqtEmail.Options.Culture = CultureInfo.CurrentCulture
                    wbNavEmail.Options.Culture = CultureInfo.CurrentCulture
                    If wb.Worksheets.Contains(sheetNameEQCSV1) Then
                        sheetExist = True
                    Else
                        sheetExist = False
                    End If
                    ' A missing sheet shows a modal message box and returns False at once, with no
                    ' exception. r_sErrMesg is unchanged and earlier status lines are dropped.
                    ' Rows already loaded for earlier funds stay, and UpdatePrice does not run.
                    If sheetExist = False Then
                        r_sMesg = "EQ CSV Sheet does Not exist In " & l_sFilePath
                        MsgBox(r_sMesg, MsgBoxStyle.Critical, "EQ CSV Sheet Missing")
                        Return l_bRet
                    Else
                        ' A:IV spans 256 columns. The whole block, header row included, is copied
                        ' into the fresh workbook's sheet, so the CSV save writes only this
                        ' sheet's content.
                        Dim rangeEQCsv = wb.Worksheets(sheetNameEQCSV1).Range("A:IV")
                        wbEqtEmail.Range("A:IV").CopyFrom(rangeEQCsv)
                        wbEqtEmail.SaveDocument(l_sFilePathCsvEmil, DocumentFormat.Csv)
                    End If
                    If wb.Worksheets.Contains(sheetNameNAVCSV) Then
                        sheetExist = True
                    Else
                        sheetExist = False
                    End If
                    If sheetExist = False Then
                        r_sMesg = "NAV CSV Sheet does Not exist In " & l_sFilePath
                        MsgBox(r_sMesg, MsgBoxStyle.Critical, "NAV CSV Sheet Missing")
                        Return l_bRet
                    Else
                        ' Column B of the NAV sheet gets a day-month name-year format before the
                        ' copy, so its dates are copied in that form into the NAV CSV.
                        wb.Worksheets(sheetNameNAVCSV).Range("B:B").NumberFormat = "dd-MMM-yyyy"
                        Dim rangeNAVCsv = wb.Worksheets(sheetNameNAVCSV).Range("A:IV")
                        wbNavEmail.Range("A:IV").CopyFrom(rangeNAVCsv)
                        wbNavEmail.SaveDocument(l_sFilePathCsvNAV, DocumentFormat.Csv)
                    End If


                    Dim obj As New DataTable
                    obj = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorCIMB")
                    ' Reads back the CSV just saved from the equity sheet; its first line is that
                    ' sheet's header row.
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePathCsvEmil)
                        objReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()

                            ' CSV Top-most Rows removed by fr NOAF+. Need to ignore.
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If
                            Dim r As DataRow = obj.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                r.Item(i) = currentRow(i)
                            Next
                            obj.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(obj, "tmpNorrotorCIMB", True, False)

                    Dim objNAV As New DataTable
                    objNAV = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorCIMBNAV")
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePathCsvNAV)
                        objReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()

                            ' CSV Top-most Rows removed by fr NOAF+. Need to ignore.
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If
                            Dim r As DataRow = objNAV.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                r.Item(i) = currentRow(i)
                            Next
                            objNAV.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(objNAV, "tmpNorrotorCIMBNAV", True, False)

                    ' One history-insert call covers both staging loads for this fund, so both
                    ' loads above must finish before it.
                    l_taBoAAAUTPriceUploadSdf1.GetData(l_dtBoBizDate, l_dtBoAAAUTPriceUploadSdf(il_int).qFundCode)
                    l_sMesg = l_sMesg + "File Uploaded. " + l_sFilePath + " Processed" & Chr(13) + Chr(10)
                End If
            Next

            ' Norrotor CIMB Mpower - Equity.
            l_sCpCode = "CIMBMPOWEREQT"
            ' The configuration adapter is reused with the next code. In this and the later
            ' groups, a row whose dated file is absent is skipped with no status line.
            l_dtBoAAAUTPriceUploadSdf = l_taBoAAAUTPriceUploadSdf.GetDataByCpCode(l_sCpCode)

            For iInt As Integer = 0 To l_dtBoAAAUTPriceUploadSdf.Rows.Count - 1
                Dim l_sFilePath1 = l_dtBoAAAUTPriceUploadSdf(iInt).FilePath
                ' Here the date is dd-MMM-yyyy, and a hyphen rather than an underscore joins it to
                ' the stem.
                l_sFilePath = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(iInt).FileName & "-" & Format(l_dtBoBizDate, "dd-MMM-yyyy") & ".csv"
                ' Each row writes WorkingEQT.csv in its own FilePath, so rows sharing a folder
                ' reuse the file; every pass writes it before reading it back.
                Dim l_sFilePathCsvEmil As String = l_sFilePath1 + "\WorkingEQT.csv"
                If File.Exists(l_sFilePath) Then

                    Dim wb As New DevExpress.Spreadsheet.Workbook
                    Dim wbEmail As New DevExpress.Spreadsheet.Workbook

                    wb.LoadDocument(l_sFilePath, DocumentFormat.Csv)
                    wb.Options.Culture = CultureInfo.CurrentCulture
                    wbEmail.Options.Culture = CultureInfo.CurrentCulture

                    ' Filling row 1 through AG (33 columns) with 1 stretches the used range so the
                    ' saved CSV spans through AG. Copied columns then overwrite their row-1 cells
                    ' with the source headers. The parser drops the first line, so these 1s never
                    ' reach the table.
                    wbEmail.Range("A1:AG1").Value = 1
                    Dim rangeEQ4 = wb.Range("C:C")
                    wbEmail.Range("A:A").CopyFrom(rangeEQ4)
                    Dim rangeEQ5 = wb.Range("G:J")
                    wbEmail.Range("F:I").CopyFrom(rangeEQ5)
                    Dim rangeEQ6 = wb.Range("J:J")
                    wbEmail.Range("J:J").CopyFrom(rangeEQ6)
                    Dim rangeEQ7 = wb.Range("K:P")
                    wbEmail.Range("K:P").CopyFrom(rangeEQ7)
                    Dim rangeEQ8 = wb.Range("Q:Y")
                    wbEmail.Range("R:Z").CopyFrom(rangeEQ8)

                    ' The working CSV is then parsed into the same staging table that the
                    ' spreadsheet group's equity sheet fills.
                    wbEmail.SaveDocument(l_sFilePathCsvEmil, DocumentFormat.Csv)

                    Dim obj As New DataTable
                    obj = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorCIMB")
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePathCsvEmil)
                        objReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()

                            ' CSV Top-most Rows removed by fr NOAF+. Need to ignore.
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If
                            Dim r As DataRow = obj.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                r.Item(i) = currentRow(i)
                            Next
                            obj.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(obj, "tmpNorrotorCIMB", True, False)

                    l_taBoAAAUTPriceUploadSdf1.GetData(l_dtBoBizDate, l_dtBoAAAUTPriceUploadSdf(iInt).qFundCode)
                    l_sMesg = l_sMesg + "File Uploaded. " + l_sFilePath + " Processed" & Chr(13) + Chr(10)
                End If
            Next

            ' Norrotor CIMB Mpower - NAV.
            l_sCpCode = "CIMBMPOWERNAV"
            l_dtBoAAAUTPriceUploadSdf = l_taBoAAAUTPriceUploadSdf.GetDataByCpCode(l_sCpCode)

            For iInt As Integer = 0 To l_dtBoAAAUTPriceUploadSdf.Rows.Count - 1
                Dim l_sFilePath1 = l_dtBoAAAUTPriceUploadSdf(iInt).FilePath
                ' The NAV file name carries the business date twice, as a from-to span, both times
                ' in dd-MMM-yyyy.
                l_sFilePath = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(iInt).FileName & "-" & Format(l_dtBoBizDate, "dd-MMM-yyyy") & "-to-" & Format(l_dtBoBizDate, "dd-MMM-yyyy") & ".csv"
                ' Like the equity group, each row overwrites WorkingNAV.csv in its own folder
                ' before reading it back.
                Dim l_sFilePathCsvNav As String = l_sFilePath1 + "\WorkingNAV.csv"
                If File.Exists(l_sFilePath) Then

                    Dim wb As New DevExpress.Spreadsheet.Workbook
                    Dim wbEmail As New DevExpress.Spreadsheet.Workbook

                    wb.LoadDocument(l_sFilePath, DocumentFormat.Csv)
                    wb.Options.Culture = CultureInfo.CurrentCulture
                    wbEmail.Options.Culture = CultureInfo.CurrentCulture

                    ' CP is column 94. Filling row 1 through CP makes the saved CSV span all 94
                    ' columns, and the whole A:CP block is then copied unchanged.
                    wbEmail.Range("A1:CP1").Value = 1
                    Dim rangeNAVall = wb.Range("A:CP")
                    wbEmail.Range("A:CP").CopyFrom(rangeNAVall)
                    ' 0.## keeps at most two decimals, so a value of 12.3456 in these columns is
                    ' formatted as 12.35 when the working CSV is written.
                    wbEmail.Range("CD:CE").NumberFormat = "0.##"
                    wbEmail.Range("BR:BR").NumberFormat = "0.##"
                    wbEmail.Range("BT:BT").NumberFormat = "0.##"
                    wbEmail.Range("BV:BV").NumberFormat = "0.##"
                    wbEmail.Range("BX:BX").NumberFormat = "0.##"
                    wbEmail.Range("CG:CG").NumberFormat = "0.##"
                    wbEmail.SaveDocument(l_sFilePathCsvNav, DocumentFormat.Csv)

                    Dim objnav As New DataTable
                    objnav = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorCIMBNAV")
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePathCsvNav)
                        objReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()

                            ' CSV Top-most Rows removed by fr NOAF+. Need to ignore.
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If

                            Dim r As DataRow = objnav.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                r.Item(i) = currentRow(i)
                            Next

                            objnav.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(objnav, "tmpNorrotorCIMBNAV", True, False)

                    ' The same history-insert adapter as the other groups, called with this row's
                    ' fund code.
                    l_taBoAAAUTPriceUploadSdf1.GetData(l_dtBoBizDate, l_dtBoAAAUTPriceUploadSdf(iInt).qFundCode)
                    l_sMesg = l_sMesg + "File Uploaded. " + l_sFilePath + " Processed" & Chr(13) + Chr(10)

                End If
            Next


            ' Norrotor CIMB Mpower - Cash.
            l_sCpCode = "CIMBMPOWERCSH"
            l_dtBoAAAUTPriceUploadSdf = l_taBoAAAUTPriceUploadSdf.GetDataByCpCode(l_sCpCode)

            For iInt As Integer = 0 To l_dtBoAAAUTPriceUploadSdf.Rows.Count - 1
                Dim l_sFilePath1 = l_dtBoAAAUTPriceUploadSdf(iInt).FilePath
                l_sFilePath = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(iInt).FileName & "-" & Format(l_dtBoBizDate, "dd-MMM-yyyy") & ".csv"
                ' Cash files need no reshaping; the dated CSV itself is parsed straight into its
                ' staging table.
                If File.Exists(l_sFilePath) Then

                    Dim obj As New DataTable
                    obj = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorCIMBCsh")
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePath)
                        objReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()

                            ' CSV Top-most Rows removed by fr NOAF+. Need to ignore.
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If
                            Dim r As DataRow = obj.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                r.Item(i) = currentRow(i)
                            Next
                            obj.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(obj, "tmpNorrotorCIMBCsh", True, False)

                    ' History insert follows each cash load, before the next row's file enters the
                    ' same staging table.
                    l_taBoAAAUTPriceUploadSdf1.GetData(l_dtBoBizDate, l_dtBoAAAUTPriceUploadSdf(iInt).qFundCode)
                    l_sMesg = l_sMesg + "File Uploaded. " + l_sFilePath + " Processed" & Chr(13) + Chr(10)
                End If
            Next

            ' Norrotor CIMB Mpower - Bond.
            l_sCpCode = "CIMBMPOWERBND"
            l_dtBoAAAUTPriceUploadSdf = l_taBoAAAUTPriceUploadSdf.GetDataByCpCode(l_sCpCode)

            For iInt As Integer = 0 To l_dtBoAAAUTPriceUploadSdf.Rows.Count - 1
                Dim l_sFilePath1 = l_dtBoAAAUTPriceUploadSdf(iInt).FilePath
                l_sFilePath = l_sFilePath1 + "\" + l_dtBoAAAUTPriceUploadSdf(iInt).FileName & "-" & Format(l_dtBoBizDate, "dd-MMM-yyyy") & ".csv"
                If File.Exists(l_sFilePath) Then

                    Dim obj As New DataTable
                    ' Bond rows have their own staging table but share the history-insert
                    ' procedure with the other groups.
                    obj = RiskkUtility.CreateEmptyDataTableByTableName("tmpNorrotorCIMBBnd")
                    Using objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(l_sFilePath)
                        objReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                        objReader.SetDelimiters(",")
                        Dim skipFirstRow As Boolean = True
                        While objReader.EndOfData = False
                            Dim currentRow As String() = objReader.ReadFields()

                            ' CSV Top-most Rows removed by fr NOAF+. Need to ignore.
                            If skipFirstRow Then
                                skipFirstRow = False
                                Continue While
                            End If
                            Dim r As DataRow = obj.NewRow
                            For i As Integer = 0 To currentRow.Length - 1
                                r.Item(i) = currentRow(i)
                            Next
                            obj.Rows.Add(r)
                        End While
                    End Using
                    RiskkUtility.BcpIntoDBTable(obj, "tmpNorrotorCIMBBnd", True, False)

                    l_taBoAAAUTPriceUploadSdf1.GetData(l_dtBoBizDate, l_dtBoAAAUTPriceUploadSdf(iInt).qFundCode)
                    l_sMesg = l_sMesg + "File Uploaded. " + l_sFilePath + " Processed" & Chr(13) + Chr(10)
                End If
            Next


            Dim l_dtsp_UpdFrmtmpNorrotorCIMBHst As New dsSDFSODEOD.sp_UpdFrmtmpNorrotorCIMBHstDataTable
            Dim l_tasp_UpdFrmtmpNorrotorCIMBHst As New dsSDFSODEODTableAdapters.sp_UpdFrmtmpNorrotorCIMBHstTableAdapter
            l_tasp_UpdFrmtmpNorrotorCIMBHst.Connection = GetConnection()
            ' UpdatePrice runs once, after all five groups, for the business date only, even if no
            ' file in any group was found.
            l_tasp_UpdFrmtmpNorrotorCIMBHst.UpdatePrice(l_dtBoBizDate)

            r_sMesg = l_sMesg
            l_bRet = True

        Catch ex As Exception
            ' An exception in any group ends the whole import. Loads and history inserts already
            ' done for earlier files are not undone here.
            Call ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportTmpNorrotorCIMB - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " + l_sFilePath + " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return l_bRet

    End Function

End Class
End Namespace
