' Loads daily bond and equity market prices from files in a given folder into the database. The
' bond methods rewrite a comma CSV into a pipe-delimited working.csv and parse it into a staging
' DataTable that takes its columns from a named table. The bulk equity methods parse fixed-width
' files using widths from app settings. Each bulk method bulk-copies its rows with BcpIntoDBTable
' and then calls a stored-procedure adapter to post them for the price date. Two row-by-row
' methods instead cut fields at fixed character offsets and insert or update aaDORDAVIOPriceSdf
' rows one Update at a time. Every method picks the price date the same way, reports through
' r_sMesg and r_sErrMesg, and returns True only after the whole load finishes.
Imports System.Data.SqlClient
Imports System.IO
Imports ValmeLor.RiskkUtility
Imports ValmeLor.RiskkCommon
Imports System.ServiceModel
Imports RiskkSvc.dsSDFTradeTableAdapters
Imports DevExpress.Spreadsheet
Imports DevExpress.Export
Imports DevExpress.XtraSpreadsheet.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Reflection
Imports System.Math
Imports RiskkSvc.dsSDFTableAdapters
Imports RiskkSvc.dsSDF
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Text.RegularExpressions
Imports System.Configuration
Imports Renci.SshNet
Imports RiskkSvc.dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
Imports RiskkSvc.dsSDFRateRef
Imports RiskkSvc.dsSDFRateRefTableAdapters
Imports System.Net.Mime.MediaTypeNames
Imports DevExpress.XtraReports.Design
Imports Microsoft.VisualBasic.FileIO


Namespace RiskkSvc
Partial Public Class ClassSODEOD

#Region " Market Price"

    ''' <summary>
    ''' Imports the BPAMERP bond file into TmpBPAMERP and posts it with the A procedure. The file
    ''' name is built from GetBoBizDate(v_iCycle, -1), but the date posted is GetBoBizDate(v_iCycle,
    ''' 0) or the re-upload date. So a re-upload date changes what is posted, not which file is
    ''' read.
    ''' </summary>
    Public Function ImportPriceBulkBondWebALastBizdate(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                      ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_sFileSpec As String
        Dim v_bResult As Boolean = False

        ' A Date compared with Nothing is compared with its default value, so the omitted optional
        ' argument never replaces the business date. 1-Jan-1900 is also treated as "no re-upload
        ' date". Both sides of And are always evaluated, which is harmless here because both are
        ' plain comparisons.
        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If
        ' Format yyyyMMdd gives eight digits, year first, so the name is BPAMERP followed by those
        ' digits and .csv inside v_sLocaNFile.
        v_sFile = v_sLocaNFile & "\BPAMERP" & Format(GetBoBizDate(v_iCycle, -1), "yyyyMMdd") & ".csv"
        ' The working file path is the same for every bond method called with the same folder, so
        ' each conversion overwrites the previous working.csv.
        v_sFileSpec = v_sLocaNFile & "\Format\working.csv"


        ' Cleared first so that, when v_iProcess is neither 0 nor 1, a missing file returns False
        ' with an empty message.
        r_sMesg = ""
        ' A missing file is not an exception: the method returns False and leaves r_sErrMesg
        ' untouched, and the message wording depends only on v_iProcess.
        If Not File.Exists(v_sFile) Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & v_sFile
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & v_sFile
            End If
            Return v_bResult
        End If

        Try

            ' Conversion must run before parsing, because the parser below reads the working file,
            ' never the original CSV.
            ConvertExcelFileDelimiter(v_sFile, v_sFileSpec, "|")

            ' Read source file and write rows into dataTable.
            Dim o_dtTemp As DataTable
            ' Columns come from the TmpBPAMERP schema and fields are stored by position. A line
            ' with more fields than columns throws and ends in the Catch. A line with fewer fields
            ' leaves the remaining columns at their defaults.
            o_dtTemp = CreateEmptyDataTableByTableName("TmpBPAMERP")
            ' Every line becomes a row, including a header line if the file has one. The parser's
            ' default quote handling strips the quotes that ConvertExcelFileDelimiter keeps around
            ' fields.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(v_sFileSpec)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters("|")
                Dim arrCurrentRow As String()

                While Not MyReader.EndOfData
                    arrCurrentRow = MyReader.ReadFields

                    Dim dr As DataRow = o_dtTemp.NewRow
                    For i As Integer = 0 To arrCurrentRow.Length - 1
                        dr.Item(i) = arrCurrentRow(i)
                    Next
                    o_dtTemp.Rows.Add(dr)
                End While
            End Using
            ' Bulk copy records from dataTable to database table
            BcpIntoDBTable(o_dtTemp, "TmpBPAMERP", True, False)
            ' This adapter runs after the bulk copy has filled the staging table, so the procedure
            ' always sees this call's rows. The five-minute timeout applies only to the procedure
            ' call.
            Dim daTrade As New dsSDFSODEODTableAdapters.sp_BulkInsertBondWebPriceATableAdapter
            daTrade.Connection = GetConnection()
            daTrade.CommandTimeout = 5 * 60

            ' The procedure receives the working file path, not v_sFile. The user name comes from
            ' the current service security context, so the call must run inside a service
            ' operation that has one.
            daTrade.GetDataPriceBondWebA(o_dtPriceDate, v_sFileSpec, ServiceSecurityContext.Current.PrimaryIdentity.Name)
            r_sMesg = v_sFile & " Uploaded"
            v_bResult = True

        Catch ex As Exception
            ' Any failure in conversion, parsing, bulk copy or the procedure lands here. The
            ' exception text goes to r_sErrMesg and a fixed hint goes to r_sMesg, and the result
            ' stays False.
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return v_bResult

    End Function
    ''' <summary>
    ''' Same flow as ImportPriceBulkBondWebALastBizdate for BPAMURP files, staged in
    ''' BoDORDAVIOTempBndWebPrice. Here the file name uses the price date itself.
    ''' </summary>
    Public Function ImportPriceBulkBondWebURP(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                      ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_sFileSpec As String
        Dim v_bResult As Boolean = False

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If
        ' Unlike the A import, the file date follows o_dtPriceDate, so a re-upload date makes the
        ' method look for that day's BPAMURP file.
        v_sFile = v_sLocaNFile & "\BPAMURP" & Format(o_dtPriceDate, "yyyyMMdd") & ".csv"
        v_sFileSpec = v_sLocaNFile & "\Format\working.csv"

        ' r_sMesg is not cleared before this check, so for a v_iProcess other than 0 or 1 a
        ' missing file leaves the caller's previous message in place.
        If Not File.Exists(v_sFile) Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & v_sFile
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & v_sFile
            End If
            Return v_bResult
        End If

        Try

            ConvertExcelFileDelimiter(v_sFile, v_sFileSpec, "|")

            ' Read source file and write rows into dataTable.
            Dim o_dtTemp As DataTable
            ' The staging table is BoDORDAVIOTempBndWebPrice, so the field order in the file must
            ' match that table's column order.
            o_dtTemp = CreateEmptyDataTableByTableName("BoDORDAVIOTempBndWebPrice")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(v_sFileSpec)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters("|")
                Dim arrCurrentRow As String()

                While Not MyReader.EndOfData
                    arrCurrentRow = MyReader.ReadFields

                    Dim dr As DataRow = o_dtTemp.NewRow
                    For i As Integer = 0 To arrCurrentRow.Length - 1
                        dr.Item(i) = arrCurrentRow(i)
                    Next
                    o_dtTemp.Rows.Add(dr)
                End While
            End Using
            ' Bulk copy records from dataTable to database table
            BcpIntoDBTable(o_dtTemp, "BoDORDAVIOTempBndWebPrice", True, False)
            Dim daTrade As New dsSDFSODEODTableAdapters.sp_BulkInsertBondWebPriceTableAdapter
            daTrade.Connection = GetConnection()
            daTrade.CommandTimeout = 5 * 60

            ' Posts through the URP procedure with the working file path, like the other bond
            ' imports.
            daTrade.GetDataPriceBondWeb(o_dtPriceDate, v_sFileSpec, ServiceSecurityContext.Current.PrimaryIdentity.Name)
            r_sMesg = v_sFile & " Uploaded"
            v_bResult = True

        Catch ex As Exception
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            r_sErrMesg = ex.Message
        End Try
        Return v_bResult

    End Function
    ''' <summary>
    ''' Rewrites a comma-separated file as lines joined by the given delimiter and writes them to
    ''' destinationFilePath, replacing any existing file. The whole source is read into memory
    ''' first, and the line count is kept one for one.
    ''' </summary>
    Public Shared Sub ConvertExcelFileDelimiter(ByVal sourceFilePath As String, ByVal destinationFilePath As String,
                                                ByVal delimiter As String)
        Dim lines() As String = File.ReadAllLines(sourceFilePath)


        Dim outputLines As New List(Of String)

        For Each line In lines

            Dim values() As String =
                Regex.Split(line, ",(?=(?:[^""]*""[^""]*"")*[^""]*$)")
            Dim newline As String = String.Join(delimiter, values.ToArray)
            outputLines.Add(newline)
        Next


        ' Lines are written with WriteAllLines' default encoding, which can differ from the source
        ' file's encoding.
        File.WriteAllLines(destinationFilePath, outputLines)
    End Sub

    ''' <summary>
    ''' Same flow for BPAMSTP files, staged in BoDORDAVIOTempBndWebPriceCP and posted by the CP
    ''' procedure.
    ''' </summary>
    Public Function ImportPriceBulkBondWebCP(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                      ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_sFileSpec As String
        Dim v_bResult As Boolean = False

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If
        ' The file date follows o_dtPriceDate, as in the URP import, with the BPAMSTP prefix.
        v_sFile = v_sLocaNFile & "\BPAMSTP" & Format(o_dtPriceDate, "yyyyMMdd") & ".csv"
        v_sFileSpec = v_sLocaNFile & "\Format\working.csv"

        r_sMesg = ""
        If Not File.Exists(v_sFile) Then
            If v_iProcess = 0 Then
                r_sMesg = "Bond Price File does not exist. " & v_sFile
            End If
            If v_iProcess = 1 Then
                r_sMesg = "Process Skip! Price Date is not equal to Biz Date. " & v_sFile
            End If
            Return v_bResult
        End If

        Try

            ConvertExcelFileDelimiter(v_sFile, v_sFileSpec, "|")

            ' Read source file and write rows into dataTable.
            Dim o_dtTemp As DataTable
            ' Rows go to BoDORDAVIOTempBndWebPriceCP, and the CP procedure below posts them for
            ' o_dtPriceDate.
            o_dtTemp = CreateEmptyDataTableByTableName("BoDORDAVIOTempBndWebPriceCP")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(v_sFileSpec)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters("|")
                Dim arrCurrentRow As String()

                While Not MyReader.EndOfData
                    arrCurrentRow = MyReader.ReadFields

                    Dim dr As DataRow = o_dtTemp.NewRow
                    For i As Integer = 0 To arrCurrentRow.Length - 1

                        dr.Item(i) = arrCurrentRow(i)
                    Next
                    o_dtTemp.Rows.Add(dr)
                End While
            End Using
            ' Bulk copy records from dataTable to database table
            BcpIntoDBTable(o_dtTemp, "BoDORDAVIOTempBndWebPriceCP", True, False)
            Dim daTrade As New dsSDFSODEODTableAdapters.sp_BulkInsertBondWebPriceCPTableAdapter
            daTrade.Connection = GetConnection()
            daTrade.CommandTimeout = 5 * 60

            daTrade.GetDataPriceBondWebCP(o_dtPriceDate, v_sFileSpec, ServiceSecurityContext.Current.PrimaryIdentity.Name)
            r_sMesg = v_sFile & " Uploaded"
            v_bResult = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return v_bResult

    End Function

    ''' <summary>
    ''' Row-by-row equity price load from an .mbk file into aaDORDAVIOPriceSdf with source 1. Each row is
    ''' saved with its own Update call.
    ''' </summary>
    Public Function ImportPriceTxt(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                               ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        ' Default price date: GetBoBizDate(v_iCycle, 0), replaced by the re-upload date under the
        ' same rule as the other imports.
        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_srFile As StreamReader
        Dim v_sLine, v_sCode, v_sPrice As String
        Dim v_iLine As Integer = 0
        Dim v_iLineCount As Integer = 0
        Dim v_bResult As Boolean = False
        Dim daPrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtPrice As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim drPrice As dsSDFRateRef.aaDORDAVIOPriceSdfRow
        Dim r_dtSysNow As Date

        r_sMesg = ""

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' A path ending in .mbk is used as the file itself. Otherwise the name is hg plus MMddyy
        ' (two-digit month, day and year, six digits) plus .mbk inside the folder.
        If Right(v_sLocaNFile, 4) = ".mbk" Then
            v_sFile = v_sLocaNFile
        Else
            v_sFile = v_sLocaNFile & "\hg" & Format(o_dtPriceDate, "MMddyy") & ".mbk"
        End If

        If Not File.Exists(v_sFile) Then
            ' A missing file returns False before any reader or connection is opened.
            r_sMesg = "Error in processing " + Trim(v_sFile) + ". Price File missing. "
            Return v_bResult
        End If

        v_srFile = File.OpenText(v_sFile)
        While v_srFile.Peek <> -1
            v_sLine = v_srFile.ReadLine()
            v_iLineCount = v_iLineCount + 1
        End While
        v_srFile.Close()

        ' Reopened so that the loop below starts again from the first line.
        v_srFile = File.OpenText(v_sFile)

        daPrice.Connection = GetConnection()
        Try
            ' One timestamp is taken for the whole file, so every row saved in this call gets the
            ' same KeyInDate.
            r_dtSysNow = G_dtSysNow()
            While v_srFile.Peek <> -1
                v_sLine = v_srFile.ReadLine()
                ' Lines of ten characters or fewer are skipped. For longer lines the code is the
                ' first eight characters, trimmed, and the price is the seven characters starting
                ' at the 92nd character (Mid is 1-based). If the line is shorter than that, Mid
                ' returns fewer characters or an empty string.
                If Len(v_sLine) > 10 Then
                    v_sCode = Trim(Left(v_sLine, 8))
                    v_sPrice = Mid(v_sLine, 92, 7)

                    Dim S_Price = Mid(v_sLine, 63, 7)
                    ' Rows are looked up only when the price date equals
                    ' ov_dtReUploadPriceDate.
                    If o_dtPriceDate <> ov_dtReUploadPriceDate Then
                        drPrice = dtPrice.NewaaDORDAVIOPriceSdfRow
                    Else
                        ' dtPrice is replaced by the lookup result, and a new row in this branch
                        ' is created against that returned table.
                        dtPrice = daPrice.GetDataByDateCodeSource(o_dtPriceDate, v_sCode, 1)
                        If dtPrice.Rows.Count = 0 Then
                            drPrice = dtPrice.NewaaDORDAVIOPriceSdfRow
                        Else
                            drPrice = dtPrice.Item(0)
                        End If
                    End If

                        drPrice.PriceDate = o_dtPriceDate
                        drPrice.qStockCode = Trim(v_sCode)
                        drPrice.Source = 1
                        drPrice.Del = 0
                        drPrice.YTM = 1
                        ' The trimmed text is converted to the Price column's type on assignment.
                        ' Text that does not convert throws into the Catch, and rows already
                        ' written by earlier Update calls stay saved.
                        drPrice.Price = Trim(v_sPrice)
                        drPrice.Sequence = 0
                        drPrice.KeyInDate = r_dtSysNow
                        drPrice.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        ' A row created by NewaaDORDAVIOPriceSdfRow is detached and must be added to
                        ' its table before Update can insert it.
                        If drPrice.RowState = DataRowState.Detached Then
                            drPrice.Table.Rows.Add(drPrice)
                        End If
                        ' Update sends just this row, either an insert or an update depending on
                        ' its state. v_iLine therefore counts rows saved, not lines read.
                        daPrice.Update(drPrice)
                        v_iLine = v_iLine + 1
                End If
            End While
            ' The message reports saved rows, which leaves out skipped short lines.
            r_sMesg = v_iLine & " Record Uploaded"
            v_bResult = True
            v_srFile.Close()

        Catch ex As Exception
            v_srFile.Close()
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
            r_sErrMesg = ex.Message
        End Try
        Return v_bResult

    End Function

    ''' <summary>
    ''' Bulk equity price load of an .mbk file through BoDORDAVIOTempPriceBursaHL and the HL posting
    ''' procedure. ov_sChoice is passed through to the procedure unchanged.
    ''' </summary>
    Public Function ImportPriceTxtBulk(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                      ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing, Optional ByVal ov_sChoice As String = "") As Boolean
        Dim v_iUserResponse As Object
        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_bResult As Boolean = False

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If

        If Right(v_sLocaNFile, 4) = ".mbk" Then
            v_sFile = v_sLocaNFile
        Else
            v_sFile = v_sLocaNFile & "\hg" & Format(o_dtPriceDate, "MMddyy") & ".mbk"
        End If

        If Not File.Exists(v_sFile) Then
            r_sMesg = "Eqt Price File does not exist. " & v_sFile
            Return v_bResult
        End If

        Try

            ' The setting must hold comma-separated integer widths, for example 8,10,7, which cuts
            ' characters 1 to 8, 9 to 18 and 19 to 25. A missing setting or a non-numeric entry
            ' throws into the Catch.
            Dim FW = ConfigurationManager.AppSettings("FileSpec-BULKKLSEHL")

            ' Read source file and write rows into dataTable.
            Dim o_dtTemp As DataTable
            o_dtTemp = CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceBursaHL")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(v_sFile)
                ' In fixed-width mode the parser trims each field by default and raises an
                ' exception for a line whose length does not fit the widths. That exception ends
                ' the whole load in the Catch.
                MyReader.TextFieldType = FileIO.FieldType.FixedWidth
                MyReader.SetFieldWidths(Array.ConvertAll(FW.Split(CChar(",")), Function(str) Integer.Parse(str)))

                Dim arrCurrentRow As String()

                While Not MyReader.EndOfData
                    arrCurrentRow = MyReader.ReadFields

                    Dim dr As DataRow = o_dtTemp.NewRow
                    ' Fields map to staging columns by position, so the width list must follow the
                    ' column order of BoDORDAVIOTempPriceBursaHL.
                    For i As Integer = 0 To arrCurrentRow.Length - 1

                        dr.Item(i) = arrCurrentRow(i)
                    Next
                    o_dtTemp.Rows.Add(dr)
                End While
            End Using
            ' Bulk copy records from dataTable to database table
            BcpIntoDBTable(o_dtTemp, "BoDORDAVIOTempPriceBursaHL", True, False)
            Dim daTrade As New dsSDFSODEODTableAdapters.sp_BulkInsertHLEquitiesPriceTableAdapter
            daTrade.Connection = GetConnection()
            daTrade.CommandTimeout = 5 * 60

            daTrade.GetDataPriceBursaHL(o_dtPriceDate, v_sFile, v_iUserResponse, ServiceSecurityContext.Current.PrimaryIdentity.Name, ov_sChoice)
            r_sMesg = v_sFile & " Uploaded"
            v_bResult = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return v_bResult

    End Function

    ''' <summary>
    ''' Same bulk flow as ImportPriceTxtBulk for an .asc file: the same FileSpec-BULKKLSEHL widths,
    ''' BoDORDAVIOTempPriceBursaHL staging and HL procedure. A path ending in .asc is used as the
    ''' file itself. Otherwise the name is Price plus ddMMyy, with the day first, plus .asc.
    ''' </summary>
    Public Function ImportPriceTxtBulkCYDATRA(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                  ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing, Optional ByVal ov_sChoice As String = "") As Boolean
        Dim v_iUserResponseCYDATRA As Object
        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_bResult As Boolean = False

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If

        If Right(v_sLocaNFile, 4) = ".asc" Then
            v_sFile = v_sLocaNFile
        Else
            ' ddMMyy puts the day first, unlike the MMddyy used for the hg and ta files.
            v_sFile = v_sLocaNFile & "\Price" & Format(o_dtPriceDate, "ddMMyy") & ".asc"
        End If

        If Not File.Exists(v_sFile) Then
            r_sMesg = "Eqt Price File does not exist. " & v_sFile
            Return v_bResult
        End If

        Try
            Dim FW = ConfigurationManager.AppSettings("FileSpec-BULKKLSEHL")

            ' Read source file and write rows into dataTable.
            Dim o_dtTemp As DataTable
            o_dtTemp = CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceBursaHL")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(v_sFile)
                MyReader.TextFieldType = FileIO.FieldType.FixedWidth
                MyReader.SetFieldWidths(Array.ConvertAll(FW.Split(CChar(",")), Function(str) Integer.Parse(str)))

                Dim arrCurrentRow As String()

                While Not MyReader.EndOfData
                    arrCurrentRow = MyReader.ReadFields

                    Dim dr As DataRow = o_dtTemp.NewRow
                    For i As Integer = 0 To arrCurrentRow.Length - 1

                        dr.Item(i) = arrCurrentRow(i)
                    Next
                    o_dtTemp.Rows.Add(dr)
                End While
            End Using
            ' Bulk copy records from dataTable to database table
            BcpIntoDBTable(o_dtTemp, "BoDORDAVIOTempPriceBursaHL", True, False)
            Dim daTrade As New dsSDFSODEODTableAdapters.sp_BulkInsertHLEquitiesPriceTableAdapter
            daTrade.Connection = GetConnection()
            daTrade.CommandTimeout = 5 * 60

            daTrade.GetDataPriceBursaHL(o_dtPriceDate, v_sFile, v_iUserResponseCYDATRA, ServiceSecurityContext.Current.PrimaryIdentity.Name, ov_sChoice)
            r_sMesg = v_sFile & " Uploaded"
            v_bResult = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return v_bResult

    End Function

    ''' <summary>
    ''' Bulk equity price load of ta files through BoDORDAVIOTempPriceBursaTA and the N2N posting
    ''' procedure.
    ''' </summary>
    Public Function ImportPriceTxtBulkTA(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String, ByVal v_iProcess As Integer,
                                      ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing, Optional ByVal ov_sChoice As String = "") As Boolean

        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_sFileSpec As String
        Dim v_bResult As Boolean = False

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If
        ' The file is always ta plus MMddyy plus .txt inside the folder. There is no full-path
        ' form here.
        v_sFile = v_sLocaNFile & "\ta" & Format(o_dtPriceDate, "MMddyy") & ".txt"
        ' This path is not read in this method. It is only handed to the procedure, while parsing
        ' uses the FileSpec-BULKKLSETA widths.
        v_sFileSpec = v_sLocaNFile & "\Format\Format3.xml"

        r_sMesg = ""
        If Not File.Exists(v_sFile) Then
            r_sMesg = "Eqt Price File does not exist. " & v_sFile
            Return v_bResult
        End If

        Try
            ' FileSpec-BULKKLSETA follows the same rule as the HL spec: comma-separated integer
            ' widths in the column order of BoDORDAVIOTempPriceBursaTA.
            Dim FW = ConfigurationManager.AppSettings("FileSpec-BULKKLSETA")

            ' Read source file and write rows into dataTable.
            Dim o_dtTemp As DataTable
            o_dtTemp = CreateEmptyDataTableByTableName("BoDORDAVIOTempPriceBursaTA")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(v_sFile)
                MyReader.TextFieldType = FileIO.FieldType.FixedWidth
                MyReader.SetFieldWidths(Array.ConvertAll(FW.Split(CChar(",")), Function(str) Integer.Parse(str)))

                Dim arrCurrentRow As String()

                While Not MyReader.EndOfData
                    arrCurrentRow = MyReader.ReadFields

                    Dim dr As DataRow = o_dtTemp.NewRow
                    For i As Integer = 0 To arrCurrentRow.Length - 1

                        dr.Item(i) = arrCurrentRow(i)
                    Next
                    o_dtTemp.Rows.Add(dr)
                End While
            End Using
            ' Bulk copy records from dataTable to database table
            BcpIntoDBTable(o_dtTemp, "BoDORDAVIOTempPriceBursaTA", True, False)
            ' The N2N procedure receives the date, the source file, the format path, the user and
            ' ov_sChoice after the staging table has been filled.
            Dim daTrade As New dsSDFSODEODTableAdapters.sp_BulkInsertN2NEquitiesPriceTableAdapter
            daTrade.Connection = GetConnection()
            daTrade.CommandTimeout = 5 * 60

            daTrade.GetDataPriceBursaTA(o_dtPriceDate, v_sFile, v_sFileSpec, ServiceSecurityContext.Current.PrimaryIdentity.Name, ov_sChoice)
            r_sMesg = v_sFile & " Uploaded"
            v_bResult = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return v_bResult

    End Function

    ''' <summary>
    ''' Row-by-row load of a ta text file into aaDORDAVIOPriceSdf with source 1. The price falls back
    ''' between two columns when a value starts with a dash.
    ''' </summary>
    Public Function ImportPriceTxtTA(ByVal v_iCycle As Integer, ByVal v_sLocaNFile As String,
                                     ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_dtReUploadPriceDate As Date = Nothing) As Boolean

        Dim o_dtPriceDate As Date = GetBoBizDate(v_iCycle, 0)
        Dim v_sFile As String
        Dim v_srFile As StreamReader
        Dim v_sLine, v_sCode, v_sPrice, v_sNPrice, v_sS_Price As String
        Dim v_iLine As Integer = 0
        Dim v_iLineCount As Integer = 0
        Dim v_bResult As Boolean = False
        Dim daPrice As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
        Dim dtPrice As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
        Dim drPrice As dsSDFRateRef.aaDORDAVIOPriceSdfRow
        Dim r_dtSysNow As Date

        If ov_dtReUploadPriceDate <> Nothing And ov_dtReUploadPriceDate <> CDate("1-Jan-1900") Then
            o_dtPriceDate = ov_dtReUploadPriceDate
        End If

        ' The file is located like the bulk ta import. There is no option to pass a full file
        ' path.
        v_sFile = v_sLocaNFile & "\ta" & Format(o_dtPriceDate, "MMddyy") & ".txt"

        r_sMesg = ""

        If Not File.Exists(v_sFile) Then
            r_sMesg = "Eqt Price File does not exist. " & v_sFile
            Return v_bResult
        End If
        ' The counting pass runs on a separate reader, and the file is reopened below so rows are
        ' read from the start.
        v_srFile = File.OpenText(v_sFile)
        While v_srFile.Peek <> -1
            v_sLine = v_srFile.ReadLine()
            v_iLineCount = v_iLineCount + 1
        End While
        v_srFile.Close()

        v_srFile = File.OpenText(v_sFile)

        daPrice.Connection = GetConnection()
        Try
            r_dtSysNow = G_dtSysNow()
            While v_srFile.Peek <> -1
                v_sLine = v_srFile.ReadLine()
                ' Fields are cut at fixed 1-based offsets: code from characters 1 to 8, main price
                ' from 156 for seven characters, and fallback price from 125 for seven characters.
                If Len(v_sLine) > 10 Then
                    v_sCode = Trim(Left(v_sLine, 8))
                    v_sPrice = Mid(v_sLine, 156, 7)
                    v_sNPrice = Mid(v_sLine, 125, 7)

                    Dim S_Price = Mid(v_sLine, 63, 7)
                    v_sS_Price = Mid(v_sLine, 156, 7)
                    ' A line whose code reads exactly Code is treated as a header and skipped.
                    If v_sCode <> "Code" Then

                        ' Only the first character is tested, and Trim turns a leading space into
                        ' an empty string. So a dash preceded by padding does not trigger the
                        ' fallback.
                        If Trim(Left(v_sS_Price, 1)) = "-" Then
                            v_sPrice = v_sNPrice
                        End If


                        ' This check runs after the fallback and wins. For example, a dash at 156
                        ' with 1.230 at 125 gives 1.230, but a dash at 125 gives 0 whatever sits
                        ' at 156.
                        If Trim(Left(v_sNPrice, 1)) = "-" Then
                            v_sPrice = "0"
                        End If


                        ' Same insert-or-update choice as ImportPriceTxt: rows are looked up by
                        ' date, code and source 1 only when a re-upload date was adopted.
                        If o_dtPriceDate <> ov_dtReUploadPriceDate Then
                            drPrice = dtPrice.NewaaDORDAVIOPriceSdfRow
                        Else
                            dtPrice = daPrice.GetDataByDateCodeSource(o_dtPriceDate, v_sCode, 1)
                            If dtPrice.Rows.Count = 0 Then
                                drPrice = dtPrice.NewaaDORDAVIOPriceSdfRow
                            Else
                                drPrice = dtPrice.Item(0)
                            End If
                        End If

                            drPrice.PriceDate = o_dtPriceDate

                            drPrice.qStockCode = Trim(v_sCode)

                            drPrice.Source = 1
                            drPrice.Del = 0
                            drPrice.YTM = 1

                            drPrice.Price = Trim(v_sPrice)
                            drPrice.Sequence = 0
                            drPrice.KeyInDate = r_dtSysNow
                            drPrice.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            If drPrice.RowState = DataRowState.Detached Then
                                drPrice.Table.Rows.Add(drPrice)
                            End If
                            ' Each row is saved on its own. On an exception the Catch closes the
                            ' reader, and rows saved before it remain in the table.
                            daPrice.Update(drPrice)
                            v_iLine = v_iLine + 1
                    End If
                End If
            End While
            ' The count covers saved rows only, excluding short lines and the header line.
            r_sMesg = v_iLine & " Record Uploaded"
            v_bResult = True
            v_srFile.Close()

        Catch ex As Exception
            v_srFile.Close()
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_sFile & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try
        Return v_bResult

    End Function

#End Region

End Class
End Namespace
