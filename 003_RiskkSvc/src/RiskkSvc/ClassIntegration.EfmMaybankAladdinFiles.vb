' Validates Bloomberg AIM transaction rows against local security and counterparty mappings, and
' produces outbound files from stored-procedure data. The files are a consolidated multi-sheet
' Excel workbook built through Excel interop, then uploaded by SFTP and archived; a Maybank
' custody trade CSV; two client onboarding workbooks built with the DevExpress spreadsheet API;
' and an Aladdin daily position CSV. Output folders come from company settings. Failures are
' reported through a ByRef message, an error text file, or a log entry followed by a rethrow. For
' the interop path, AddNewSheet works on the active sheet and calls WriteHeader and
' ConvertDTToArray, so sheet order follows call order.
Imports System.Data.SqlClient
Imports System.IO
Imports ValmeLor_VB
Imports ValmeLor_VB.BNM
Imports OmgeoAdapter
Imports System.Reflection
Imports Microsoft.Office.Interop
Imports System.Text
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet

Namespace RiskkSvc
Partial Public Class ClassIntegration

    ''' <summary>
    ''' Returns one text line per failed check, or an empty string when every selected row passes or
    ''' the product type is not BND, CSH or EQT. A row is checked only if it matches the product key
    ''' (8 BND, 6 CSH, 2 EQT), has exactly the given trade date, has record type 2 or 12, and its
    ''' fund passes ValidateBloombergAIMFund. Reported line numbers are 1-based row indexes. The
    ''' table is read but not changed.
    ''' </summary>
    Public Shared Function ValidateStock_CPCode(ByRef v_DT As DsProGenFo.FoIntBloombergAIMTrnDataTable, ByVal v_sProductType As String, ByVal v_dtTradeDate As Date) As String
        Dim strErrMsg As New StringBuilder
        Select Case v_sProductType
            Case "BND"
                For l_iCount = 0 To v_DT.Rows.Count - 1
                    ' And, not AndAlso, is used here, so ValidateBloombergAIMFund runs for every
                    ' row even when an earlier condition already failed. DateTime.Compare
                    ' returning 0 needs identical ticks, so a time part on either date stops the
                    ' row from matching.
                    If v_DT(l_iCount).SecurityProductKey = 8 And DateTime.Compare(v_DT(l_iCount).AsOfTradeDate, v_dtTradeDate) = 0 And (v_DT(l_iCount).RecordType = 2 Or v_DT(l_iCount).RecordType = 12) And ValidateBloombergAIMFund(v_DT(l_iCount).TraderAccountName) Then
                        If GetStockLocalCodeByExtCode(v_DT(l_iCount).SecurityIdentifier) = "N/A" Then
                            strErrMsg.Append("Line " & l_iCount + 1 & ": Bond Security Mapping Failed: " & v_DT(l_iCount).SecurityIdentifier).AppendLine()
                        End If
                        ' The counterparty lookup signals an unknown BIC code by returning "0".
                        If GetCounterPartyCodeByBICCode(v_DT(l_iCount).CustomerAccountCounterParty) = "0" Then
                            strErrMsg.Append("Line " & l_iCount + 1 & ": Counter Party doesn't exit : " & v_DT(l_iCount).CustomerAccountCounterParty).AppendLine()
                        End If
                    End If
                Next
            Case "CSH"
                For l_iCount = 0 To v_DT.Rows.Count - 1
                    ' Cash rows are checked only on the buy side ("B") and get no counterparty
                    ' check.
                    If v_DT(l_iCount).SecurityProductKey = 6 And DateTime.Compare(v_DT(l_iCount).AsOfTradeDate, v_dtTradeDate) = 0 And v_DT(l_iCount).BuySellCoverShortFlag = "B" And (v_DT(l_iCount).RecordType = 2 Or v_DT(l_iCount).RecordType = 12) And ValidateBloombergAIMFund(v_DT(l_iCount).TraderAccountName) Then
                        Dim l_sCode As String = ""
                        ' These three exchange codes are kept in the external code. For example,
                        ' ticker ABC on JTS gives "ABCJTS-FP", since JTS is not numeric. Ticker
                        ' ABC on a numeric exchange code gives "ABC-RP".
                        If v_DT(l_iCount).SeriesExchangeCode = "JTS" Or v_DT(l_iCount).SeriesExchangeCode = "GRN" Or v_DT(l_iCount).SeriesExchangeCode = "RFD" Then
                            l_sCode = v_DT(l_iCount).Ticker & v_DT(l_iCount).SeriesExchangeCode & "-" & GetCshTrnCode(v_DT(l_iCount).SeriesExchangeCode)
                        Else
                            l_sCode = v_DT(l_iCount).Ticker & "-" & GetCshTrnCode(v_DT(l_iCount).SeriesExchangeCode)
                        End If
                        Dim l_sMapSecurityID = GetStockLocalCodeByExtCode(l_sCode)
                        ' A security mapping failure is signalled by the lookup returning "N/A".
                        If GetStockLocalCodeByExtCode(l_sCode) = "N/A" Then
                            strErrMsg.Append("Line " & l_iCount + 1 & ": Cash Security Mapping Failed: " & l_sCode).AppendLine()
                        End If
                    End If
                Next
            Case "EQT"
                For l_iCount = 0 To v_DT.Rows.Count - 1
                    If v_DT(l_iCount).SecurityProductKey = 2 And DateTime.Compare(v_DT(l_iCount).AsOfTradeDate, v_dtTradeDate) = 0 And (v_DT(l_iCount).RecordType = 2 Or v_DT(l_iCount).RecordType = 12) And ValidateBloombergAIMFund(v_DT(l_iCount).TraderAccountName) Then
                        If GetStockLocalCodeByExtCode(v_DT(l_iCount).SecurityIdentifier) = "N/A" Then
                            strErrMsg.Append("Line " & l_iCount + 1 & ": Equity Security Mapping Failed: " & v_DT(l_iCount).SecurityIdentifier).AppendLine()
                        End If
                        If GetCounterPartyCodeByBICCode(v_DT(l_iCount).CustomerAccountCounterParty) = "0" Then
                            strErrMsg.Append("Line " & l_iCount + 1 & ": Counter Party doesn't exit : " & v_DT(l_iCount).CustomerAccountCounterParty).AppendLine()
                        End If
                    End If
                Next
        End Select
        Return strErrMsg.ToString
    End Function

    ''' <summary>
    ''' Picks the transaction code suffix used in cash security codes. Numeric exchange codes give
    ''' "RP" and anything else gives "FP"; an empty string is not numeric, so it gives "FP".
    ''' </summary>
    Public Shared Function GetCshTrnCode(ByVal v_sSeriesExchangeCode As String) As String
        If IsNumeric(v_sSeriesExchangeCode) Then
            Return "RP"
        Else
            Return "FP"
        End If
    End Function

#Region "-- Bloomberg AIM EFM CSH,UTS and EQUITY file --"

    ''' <summary>
    ''' Builds, saves, uploads and archives the consolidated workbook for the business date. It
    ''' returns True only after all of those steps, the Excel shutdown and the audit entry succeed.
    ''' On failure it returns False, keeps any message already in r_sErrMsg and writes that message
    ''' to a timestamped error file.
    ''' </summary>
    Public Shared Function GenerateConsolidatedEFMFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
        Dim bResult As Boolean

        'this is used to take excel ID and store
        Dim lastRunExcelHwnd As IntPtr = IntPtr.Zero

        Dim val As Integer
        Try
            Dim Excel As New Excel.Application
            ' The Excel window handle is kept so its process id can be found and the process
            ' killed at the end, on both the success and the error path.
            lastRunExcelHwnd = New System.IntPtr(Excel.Parent.Hwnd)

            ' Consolidated EFM Bnd, Eqt and CIS files
            Dim l_DT_EFM_TRAN_BND_EQT_CIS As New DsProGenBo.sp_BBG_EFMTranBndEqtCisDataTable
            Dim l_DA_EFM_TRAN_BND_EQT_CIS As New DsProGenBoTableAdapters.sp_BBG_EFMTranBndEqtCisTableAdapter
            ' Each adapter gets its own connection from GetConnection before GetData runs the
            ' stored procedure for the business date.
            l_DA_EFM_TRAN_BND_EQT_CIS.Connection = RiskkCommon.GetConnection
            l_DT_EFM_TRAN_BND_EQT_CIS = l_DA_EFM_TRAN_BND_EQT_CIS.GetData(v_dtBizDate)

            Dim l_DT_EFM_TRAN_CSH As New DsProGenBo.sp_BBG_EFMTranCshDataTable
            Dim l_DA_EFM_TRAN_CSH As New DsProGenBoTableAdapters.sp_BBG_EFMTranCshTableAdapter
            l_DA_EFM_TRAN_CSH.Connection = RiskkCommon.GetConnection
            l_DT_EFM_TRAN_CSH = l_DA_EFM_TRAN_CSH.GetData(v_dtBizDate)

            Dim l_DT_EFM_TRAN_UTS As New DsProGenBo.sp_BBG_EFMTranCisDataTable
            Dim l_DA_EFM_TRAN_UTS As New DsProGenBoTableAdapters.sp_BBG_EFMTranCisTableAdapter
            l_DA_EFM_TRAN_UTS.Connection = RiskkCommon.GetConnection
            l_DT_EFM_TRAN_UTS = l_DA_EFM_TRAN_UTS.GetData(v_dtBizDate)

            bResult = False

            'Open Excel workbook
            Excel.DisplayAlerts = False
            Dim Workbook As Excel.Workbook
            ' The new workbook's first sheet is the active one, which the first AddNewSheet call
            ' reuses instead of adding a sheet.
            Workbook = Excel.Workbooks.Add(Missing.Value)

            ' Accepted a date (DOW) as input.
            Dim l_iSeriesNo As Integer
            If l_DT_EFM_TRAN_CSH.Rows.Count > 0 Then
                l_iSeriesNo = CInt(l_DT_EFM_TRAN_CSH.Compute("MAX(SERIES)", "").ToString())
            Else
                l_iSeriesNo = CInt(Weekday(v_dtBizDate, FirstDayOfWeek.Monday).ToString() & "80")
            End If

            ' Consolidated EFM Bnd, Eqt and CIS files
            AddNewSheet(Excel, l_DT_EFM_TRAN_BND_EQT_CIS, False, "BND_EQT", 1)
            AddNewSheet(Excel, l_DT_EFM_TRAN_CSH, True, "CSH", 1)
            AddNewSheet(Excel, l_DT_EFM_TRAN_UTS, True, "UT_FEEDERFUND", 1)

            ' The setting is joined directly to the file name, so it must end with a path
            ' separator. The name carries the business date as yyyyMMdd with an .xls extension,
            ' matching the xlWorkbookNormal format below.
            Dim l_sFile As String = RiskkUtility.GetSetting(g_CompanyID, "BloombergAIMPath_EFM") & "Consolidated_EFM_OI_" & v_dtBizDate.ToString("yyyyMMdd") & ".xls"
            ' Because DisplayAlerts was turned off above, an existing file with the same name is
            ' replaced without a prompt.
            Workbook.SaveAs(l_sFile, Microsoft.Office.Interop.Excel.XlFileFormat.xlWorkbookNormal, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlExclusive, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            GetExcelBook(Excel, "CLOSE", Nothing, Workbook)

            ' When the upload reports success and its message is "SFTP_OFF", the file stays in the
            ' output folder. Otherwise it is moved to the Archive subfolder, replacing any
            ' archived file of the same name. An upload failure jumps to the catch block, where
            ' the message set by SFTPFileUpdate is kept.
            If SFTPFileUpdate(l_sFile, r_sErrMsg) Then
                If r_sErrMsg <> "SFTP_OFF" Then
                    Dim l_sPathArch As String = RiskkUtility.GetSetting(g_CompanyID, "BloombergAIMPath_EFM") & "Archive\"
                    My.Computer.FileSystem.MoveFile(l_sFile, l_sPathArch & Path.GetFileName(l_sFile), True)
                End If
            Else
                Throw New Exception()
            End If

            ' The process id is looked up from the saved window handle and the Excel process is
            ' killed.
            GetWindowThreadProcessId(lastRunExcelHwnd, val)
            Diagnostics.Process.GetProcessById(val).Kill()
            ClassAudit.AuditLog_Manual("EXPORT", "Bloomberg AIM EFM Consolidated File", "EFM Consolidated File exported.", "EFM")
            bResult = True
        Catch ex As Exception
            ' Kill failures are swallowed, for example when Excel never started and the handle is
            ' still zero, so the original error is still reported.
            Try
                GetWindowThreadProcessId(lastRunExcelHwnd, val)
                Diagnostics.Process.GetProcessById(val).Kill()
            Catch
            End Try
            ' A message already set, for example by SFTPFileUpdate, takes priority over the
            ' exception text.
            If r_sErrMsg = "" Then
                r_sErrMsg = ex.Message
            End If
            ' Logging into separate file
            Dim l_swFile As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(RiskkUtility.GetSetting(g_CompanyID, "BloombergAIMPath_EFM") & "EFM-Error" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
            l_swFile.WriteLine(r_sErrMsg)
            l_swFile.Close()

        End Try
        Return bResult
    End Function

    ' Maybank Custody Trade Interface generate

    Public Shared Function GenerateMaybankCustodyTradeFile(ByVal v_dtTradeDate As Date, ByRef r_sMsg As String) As Boolean
        ' Exports the day's Maybank transactions to a trade file named with the current date, not
        ' the trade date. It returns True in both branches; exceptions from loading or writing
        ' propagate to the caller.
        Dim l_DA As New DsProGenBoTableAdapters.sp_MBB_DailyTransactionTableAdapter
        l_DA.Connection = RiskkCommon.GetConnection()
        Dim l_DS_DT As New DsProGenBo.sp_MBB_DailyTransactionDataTable

        l_DS_DT = l_DA.GetData(New Date?(v_dtTradeDate))

        If (l_DS_DT.Rows.Count > 0) Then

            Dim dataSet = l_DS_DT

            RiskkUtility.DtTableToCSV(dataSet, RiskkUtility.GetSetting(g_CompanyID, "MBBCustTradeFileOutputPath") + "Trade" + Date.Now.Date.ToString("ddMMyyyy"), False, ",")
            ' The completion message includes the row count exported.
            r_sMsg = "100% Completed - " & l_DS_DT.Rows.Count & "Transaction, Trade File Generated."

        Else
            r_sMsg = "100% Completed - 0 Transaction, No Trade File Generated."
            Return True
        End If

        Return True
    End Function

#End Region

#Region "Generate Maybank Custody Client OnBoard Report"
    ''' <summary>
    ''' Writes the Resident and Non Resident onboarding workbooks for an inclusive date range. Both
    ''' file names use today's date, not the range. Errors are logged with the range and rethrown.
    ''' </summary>
    Public Shared Function GenerateMaybankCustodyClientOnBoardingFile(startDate As Date, endDate As Date) As Boolean
        Try
            ' The start is truncated to midnight and the end is pushed to 23:59:59, so whole days
            ' are covered. For example, a start at 14:30 becomes 00:00:00 and an end on the same
            ' day becomes 23:59:59.
            startDate = New Date(startDate.Year, startDate.Month, startDate.Day, 0, 0, 0)
            endDate = New Date(endDate.Year, endDate.Month, endDate.Day, 23, 59, 59)

            Dim sOutputPath As String = RiskkUtility.GetSetting(g_CompanyID, "MBBCustTradeFileOutputPath")
            ' Generate Resident file
            Dim resDT As DataTable = Load_sp_MBB_ClientOnBoarding(startDate, endDate, True)
            ExportMaybankClientOnBoardingDataToExcel(resDT, Path.Combine(sOutputPath, "CYDATRA Custodian Account Opening (Resident) " & Date.Now.ToString("yyyyMMdd") & ".xlsx"))

            ' Generate Non Resident file
            Dim nonResDT As DataTable = Load_sp_MBB_ClientOnBoarding(startDate, endDate, False)
            ExportMaybankClientOnBoardingDataToExcel(nonResDT, Path.Combine(sOutputPath, "CYDATRA Custodian Account Opening (Non Resident) " & Date.Now.ToString("yyyyMMdd") & ".xlsx"))

            Return True
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "GenerateMaybankCustodyClientOnBoardingFile:startDate=" + startDate.ToString + ", EndDate=" + endDate.ToString)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Runs the onboarding stored procedure on its own connection built from ConnectionString. The
    ''' connection is closed in Finally whether loading succeeds or fails. AddWithValue takes each
    ''' parameter's SQL type from the .NET value, so the flag is sent as a bit.
    ''' </summary>
    Private Shared Function Load_sp_MBB_ClientOnBoarding(startDate As DateTime, endDate As DateTime, isResident As Boolean) As DataTable
        Dim connection As SqlConnection = Nothing
        Dim dataTable As New DataTable()

        Try
            connection = New SqlConnection(RiskkCommon.ConnectionString)
            Dim command As New SqlCommand("sp_MBB_ClientOnBoarding", connection)
            command.CommandType = CommandType.StoredProcedure
            command.Parameters.AddWithValue("@StartDate", startDate)
            command.Parameters.AddWithValue("@EndDate", endDate)
            command.Parameters.AddWithValue("@IsResident", isResident)
            connection.Open()

            Using reader As SqlDataReader = command.ExecuteReader()
                ' Load fills the table's columns and rows from the reader's result set.
                dataTable.Load(reader)
            End Using

            Return dataTable
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "Load_sp_MBB_ClientOnBoarding:startDate=" + startDate.ToString + ", EndDate=" + endDate.ToString + ", isResident=" + isResident.ToString)
            Throw
        Finally
            If connection IsNot Nothing Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes the table to a single-sheet .xlsx through the DevExpress API, where cell indexes are
    ''' zero-based. includeHeader is always True here, so row 0 always holds the column names.
    ''' </summary>
    Private Shared Sub ExportMaybankClientOnBoardingDataToExcel(data As DataTable, filePath As String)
        Dim includeHeader As Object = True
        Try
            Dim workbook As New Workbook()
            Dim worksheet As Worksheet = workbook.Worksheets(0)

            workbook.BeginUpdate()
            Try
                worksheet.Name = "SUB-ACCOUNT OPENING INSTRUCTION"

                Dim currentRow As Integer = 0
                If CBool(includeHeader) Then
                    ' Add column headers
                    For i As Integer = 1 To data.Columns.Count
                        worksheet.Cells(currentRow, i - 1).Value = data.Columns(i - 1).ColumnName
                        worksheet.Cells(currentRow, i - 1).FillColor = Drawing.Color.LightSkyBlue
                        worksheet.Columns(i).NumberFormat = "@"

                    Next
                    currentRow += 1
                End If

                ' Add rows
                For Each row As DataRow In data.Rows
                    For i As Integer = 1 To data.Columns.Count
                        ' Every value is written as text through ToString, and DBNull becomes an
                        ' empty string.
                        worksheet.Cells(currentRow, i - 1).Value = row.Item(i - 1).ToString()
                    Next
                    currentRow += 1
                Next

                ' Column widths are fitted after all rows are written, so data rows are included
                ' and not just the headers.
                worksheet.Columns.AutoFit(0, data.Columns.Count)
            Catch ex As Exception
                ClassSystem.WriteExceptionLogToLocalDB(ex, "ExportMaybankClientOnBoardingDataToExcel1:" + filePath)
                Throw
            Finally
                ' EndUpdate runs in Finally so the batch update opened by BeginUpdate is always
                ' closed. An error inside is logged here and again by the outer catch.
                workbook.EndUpdate()
            End Try
            ' The OpenXml format matches the .xlsx extension given by the caller.
            workbook.SaveDocument(filePath, DocumentFormat.OpenXml)
        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ExportMaybankClientOnBoardingDataToExcel2:" + filePath)
            Throw
        End Try
    End Sub
#End Region

#Region "Generate Aladdin Daily Position File --"

    ''' <summary>
    ''' Exports the position data for the business date to a CSV with a header row, named with that
    ''' date, and records an audit entry. On failure it returns False, sets r_sErrMsg and writes a
    ''' timestamped error file in the same output folder.
    ''' </summary>
    Public Shared Function GenerateAladdinDailyPositionFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
        Dim bResult As Boolean
        Try
            Dim l_DA As New DsProGenBoTableAdapters.sp_ALD_DailyPositionTableAdapter
            l_DA.Connection = RiskkCommon.GetConnection()
            Dim l_DT As New DsProGenBo.sp_ALD_DailyPositionDataTable
            l_DT = l_DA.GetData(v_dtBizDate)

            RiskkUtility.DtTableToCSV(l_DT, RiskkUtility.GetSetting(g_CompanyID, "AladdinDailyPosition_Outbound") & "pos_MY_DLY_" & v_dtBizDate.ToString("yyyyMMdd"), True, ",")
            ClassAudit.AuditLog_Manual("EXPORT", "IMS-Aladdin Position File", v_dtBizDate.ToShortDateString & " Position File Exported.", "ALD")
            bResult = True
        Catch ex As Exception
            r_sErrMsg = ex.Message
            ' Logging into separate file
            Dim l_swFile As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(RiskkUtility.GetSetting(g_CompanyID, "AladdinDailyPosition_Outbound") & "IMS-Aladdin-Error" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
            l_swFile.WriteLine(r_sErrMsg)
            l_swFile.Close()

        End Try

        Return bResult
    End Function

#End Region

#Region "Excel Export --"

    ''' <summary>
    ''' Names the target sheet and writes headers on the header row, then writes data from column A
    ''' on the row below.
    ''' </summary>
    Private Shared Sub AddNewSheet(ByVal Excel As Microsoft.Office.Interop.Excel.Application, ByVal v_Dt As DataTable, ByVal v_bAddNewSheet As Boolean, ByVal v_sSheetName As String, ByVal v_iHeaderRow As Integer)
        If v_bAddNewSheet = True Then
            Excel.Sheets.Add( _
                After:=Excel.Worksheets(Excel.Worksheets.Count))
        End If
        Excel.ActiveSheet.Name = v_sSheetName
        WriteHeader(Excel.ActiveSheet, v_Dt, v_iHeaderRow)
        Dim l_WkR2 As Excel.Range = Excel.Range("A" & (v_iHeaderRow + 1))

        If v_Dt.Rows.Count <> 0 Then
            ' For example, 10 rows and 5 columns with header row 1 give the range A2:E11.
            l_WkR2 = l_WkR2.Resize(v_Dt.Rows.Count, v_Dt.Columns.Count)
        End If

        ' The whole block is assigned in one interop call instead of cell by cell.
        l_WkR2.Value = ConvertDTToArray(v_Dt)
        ' AutoFit runs on every column of the active sheet after the data is written.
        Excel.Columns.AutoFit()
    End Sub

    ''' <summary>
    ''' Copies raw cell values into a zero-based rows-by-columns array sized exactly to the table,
    ''' for a single range assignment.
    ''' </summary>
    Private Shared Function ConvertDTToArray(ByVal v_DT As DataTable) As Object(,)
        Dim l_Data(v_DT.Rows.Count - 1, v_DT.Columns.Count - 1) As Object
        For l_iRowCount = 0 To v_DT.Rows.Count - 1
            For l_iColCount = 0 To v_DT.Columns.Count - 1
                l_Data(l_iRowCount, l_iColCount) = v_DT.Rows(l_iRowCount)(l_iColCount)
            Next
        Next
        Return l_Data
    End Function

    ''' <summary>
    ''' The sheet is late-bound, so Cells and Range calls resolve at run time. Headers have
    ''' underscores replaced by spaces, and whole-column number formats follow the column's .NET
    ''' type name in upper case. The date check compares the original column name, so "Trade_Date"
    ''' gets the plain DATE format and not DATE2.
    ''' </summary>
    Private Shared Sub WriteHeader(ByVal v_Obj As Object, ByVal v_DT As DataTable, Optional ByVal v_iHeaderRow As Integer = 1, Optional ByVal v_iStartCol As Integer = 1)
        Dim l_sColLetter As String
        For l_iCount As Integer = 0 To v_DT.Columns.Count - 1
            v_Obj.Cells(v_iHeaderRow, v_iStartCol + l_iCount).Value = v_DT.Columns(l_iCount).ColumnName.Replace("_", " ")
            l_sColLetter = GetCharCol(l_iCount + 1, v_Obj)
            Select Case UCase(v_DT.Columns(l_iCount).DataType.Name)
                Case "INT32", "INTEGER", "INT16"
                    v_Obj.Range(l_sColLetter & ":" & l_sColLetter).NumberFormat = GetFormatString("CUST", 0)
                Case "FLOAT"
                    v_Obj.Range(l_sColLetter & ":" & l_sColLetter).NumberFormat = GetFormatString("RATE", 2)
                Case "DOUBLE", "DECIMAL"
                    v_Obj.Range(l_sColLetter & ":" & l_sColLetter).NumberFormat = GetFormatString("MONEY", 2)
                Case "DATETIME"
                    Select Case v_DT.Columns(l_iCount).ColumnName
                        Case "Trade Date", "Settlement Date"
                            v_Obj.Range(l_sColLetter & ":" & l_sColLetter).NumberFormat = GetFormatString("DATE2", 2)
                        Case Else
                            v_Obj.Range(l_sColLetter & ":" & l_sColLetter).NumberFormat = GetFormatString("DATE", 2)
                    End Select
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Turns a 1-based column number into its letter from the cell address. For example, column 3
    ''' gives "$C$1", and splitting on "$" yields "", "C", "1", so index 1 is "C".
    ''' </summary>
    Private Shared Function GetCharCol(ByVal v_iCol As Integer, ByVal v_WorkSheet As Object) As String
        Dim lr_Range As Object = v_WorkSheet.Cells(1, v_iCol)
        Return Split(lr_Range.address.ToString, "$")(1)
    End Function

#End Region

End Class
End Namespace
