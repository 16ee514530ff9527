' Builds three fixed-width ".inc" text files: a price file from two dated CSV files, a NAV file
' from a table adapter query, and a cash injection/withdrawal file from another adapter. Each
' generator writes a header record, then detail records, then a "09END" trailer carrying the
' record count, all padded with String.Format alignment. The file goes to the folder named by the
' "BloombergAIMPath_Outbound" setting and is passed to SFTPFileUpdate, then archived under a
' date-stamped name. Any failure leaves its message in r_sErrMsg and in a timestamped error text
' file, and the generator returns False. A helper opens and closes Excel workbooks through COM,
' and two shared tables hold integer column positions per key.
Imports Microsoft.VisualBasic.FileIO
Imports System.Data
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports Microsoft.Office.Interop
Imports DevExpress.Spreadsheet
Imports DevExpress.Data
Imports System.Net.Mail
Imports SendGrid
Imports SendGrid.Helpers.Mail
Imports Newtonsoft.Json.Bson
Imports Renci.SshNet
Imports Network_Wrapper
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json
Imports System.Text

Namespace RiskkSvc
Partial Public Class ClassIntegration
    ''' <summary>
    ''' Maps each key ("EQT", "FI", "FT", "SECIND") to a list of integer column positions; "SECIND"
    ''' maps to an empty list rather than being absent, so a lookup on it succeeds and yields no
    ''' positions.
    ''' </summary>
    Private Shared ReadOnly columnToSkipInTable As Dictionary(Of String, List(Of Integer)) = New Dictionary(Of String, List(Of Integer)) From {
        {"EQT", New List(Of Integer) From {12, 13, 16, 17, 23, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 40, 46, 47, 51, 52, 53, 54, 55, 57, 61, 62}},
        {"FI", New List(Of Integer) From {12, 15, 19, 23, 27, 39, 42, 45, 49, 50, 61, 62, 63, 64}},
        {"FT", New List(Of Integer) From {3, 4, 13, 14, 15, 16, 17, 18, 19, 21, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 49, 50, 51, 52, 53, 54, 55, 57, 63, 64}},
        {"SECIND", New List(Of Integer) From {}}
    }
    ''' <summary>
    ''' Second per-key table of column positions, each list in ascending order; unlike the table
    ''' above, the "SECIND" entry is non-empty (0 to 4).
    ''' </summary>
    Private Shared ReadOnly colToIncludeInFile As Dictionary(Of String, List(Of Integer)) = New Dictionary(Of String, List(Of Integer)) From {
        {"EQT", New List(Of Integer) From {0, 1, 2, 3, 4, 6, 7, 9, 10, 12, 13, 15, 18, 20, 28, 29, 31, 32, 33, 42, 43, 54, 107, 116, 122, 145, 147, 151, 152, 153, 175, 209, 214, 218, 222, 223, 224, 228, 229}},
        {"FI", New List(Of Integer) From {0, 1, 2, 3, 4, 6, 7, 9, 10, 12, 13, 15, 16, 18, 19, 27, 28, 31, 32, 33, 42, 43, 54, 63, 64, 65, 66, 69, 77, 93, 102, 103, 104, 116, 127, 145, 151, 152, 169, 170, 175, 181, 189, 197, 204, 206, 218, 219, 222, 223, 224}},
        {"FT", New List(Of Integer) From {0, 1, 2, 6, 7, 9, 10, 12, 13, 15, 22, 31, 33, 117, 175, 218, 222, 223, 224, 225, 226}},
        {"SECIND", New List(Of Integer) From {0, 1, 2, 3, 4}}
    }

    ''' <summary>
    ''' Win32 call that returns the thread id owning a window handle and writes the owning process
    ''' id into lpdwProcessId.
    ''' </summary>
    Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer

    ''' <summary>
    ''' The v_sFunc match is case-insensitive through UCase; "OPEN" returns the opened workbook,
    ''' "CLOSE" returns Nothing after releasing the book, and any other value returns Nothing
    ''' without touching Excel.
    ''' </summary>
    Private Shared Function GetExcelBook(ByRef r_xlApp As Excel.Application, _
                                         v_sFunc As String, _
                                         Optional v_sFilePath As String = Nothing, _
                                         Optional v_ObjBook As Excel.Workbook = Nothing) As Excel.Workbook
        'sFunc =  open / close
        'v_sFilePath = file path including file name
        'v_objBook = if close need instantiated it again

        Dim ObjBook As Excel.Workbook = Nothing

        If UCase(v_sFunc) = "OPEN" Then
            Dim nPos As Integer

            Dim sFileName() As String = v_sFilePath.Split("\")
            nPos = sFileName.Length - 1

            ' Opening with ReadOnly:=True means the workbook cannot be saved back over the source
            ' file through this handle.
            ObjBook = r_xlApp.Workbooks.Open(v_sFilePath, _
                                            ReadOnly:=True)

        End If

        If UCase(v_sFunc) = "CLOSE" Then
            ' Close(False) discards any changes instead of prompting to save, which would block an
            ' unattended process.
            v_ObjBook.Close(False)
            Try
                If v_ObjBook IsNot Nothing Then
                    ' Releasing the runtime-callable wrapper drops the COM reference so the Excel
                    ' process is not held open by this workbook.
                    Marshal.ReleaseComObject(v_ObjBook)
                    ObjBook = Nothing
                End If
            Catch ex As Exception
                ObjBook = Nothing
            Finally
                ' Forces collection so any remaining wrappers are finalised and their COM
                ' references released promptly.
                GC.Collect() 'force final cleanup
            End Try

        End If

        Return ObjBook


    End Function

    Public Shared Function GenerateBPAM_Inc(ByRef r_sErrMsg As String) As Boolean
        Try
            ' The result starts as False and only the success path returns True, so every caught
            ' failure yields False.
            GenerateBPAM_Inc = False
            Dim strFinal As New Text.StringBuilder
            ' Each field is right-aligned (left-padded with spaces) to its width, and no value
            ' exceeds its width, so the header is 54 characters; for example "112" in width 4
            ' becomes " 112" and "5318" in width 5 becomes " 5318".
            strFinal.Append(String.Format("{0,1}", "F")) 'File Identifier
            strFinal.Append(String.Format("{0,3}", "V01")) 'File Format
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,3}", "032")) 'Function Code
            strFinal.Append(String.Format("{0,8}", Date.Now.ToString("HH:mm:ss"))) 'File Creation Time
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,8}", Date.Now.ToString("yyyyMMdd"))) 'Data Date
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,4}", "112")) 'Job Sequence Number
            strFinal.Append(String.Format("{0,5}", "")) 'Filler
            strFinal.Append(String.Format("{0,5}", "5318")) 'From Entity 
            strFinal.Append(String.Format("{0,2}", "")) 'Filler
            strFinal.Append(String.Format("{0,1}", "")) 'Through Entity 
            strFinal.Append(String.Format("{0,2}", "")) 'Filler
            strFinal.AppendLine()

            Dim sPriceStgPath As String = ""
            Dim nPriceCount As Integer = 0
            Dim nBNDACount As Integer = 0

            'ST-1477 Check csv path first
            sPriceStgPath = GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "csvBNDA", " AND Inactive = 0")

            ' GetDesc returning "0" is treated as "no active csvBNDA path", so the BULKCSVBNDWEBA
            ' entry is tried instead; if that also gives "0", the first CSV is skipped entirely.
            If sPriceStgPath = "0" Then
                sPriceStgPath = GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "BULKCSVBNDWEBA", " AND Inactive = 0")
            End If

            If sPriceStgPath <> "0" Then
                Dim fileReader As String
                Dim arrs() As String

                ' The file name is BPAMERP followed by today's yyyyMMdd, so only today's file is
                ' read; a missing file is skipped silently and contributes zero records.
                If System.IO.File.Exists(sPriceStgPath & "\BPAMERP" & Date.Now.ToString("yyyyMMdd") & ".csv") Then
                    Using sr As New System.IO.StreamReader(sPriceStgPath & "\BPAMERP" & Date.Now.ToString("yyyyMMdd") & ".csv")
                    While sr.Peek() <> -1
                        fileReader = sr.ReadLine()
                        ' nPriceCount doubles as a line counter, so the first line (count 0) is
                        ' treated as the CSV header and produces no record.
                        If nPriceCount <> 0 Then
                            arrs = fileReader.Split(",")
                            strFinal.Append(String.Format("{0,2}", "B")) 'Record Type
                            strFinal.Append(String.Format("{0,2}", "8")) 'Function Code
                            ' The security code comes from the second comma-separated column; a
                            ' quoted field containing a comma would shift the columns because
                            ' Split does not honour quotes.
                            strFinal.Append(String.Format("{0,12}", arrs(1))) 'Security Code
                            strFinal.Append(String.Format("{0,1}", "P")) 'Price Code
                            strFinal.Append(String.Format("{0,1}", "3")) 'Decimal Positions (This is fixed to 3)
                            ' The price in column 9 is multiplied by 1000 to carry three implied
                            ' decimals, e.g. "1.234" becomes 1234 and is padded to 12 characters;
                            ' a non-numeric value throws and sends the run to the error path.
                            strFinal.Append(String.Format("{0,12}", arrs(8) * 1000))
                            strFinal.AppendLine()
                        End If
                        nPriceCount += 1
                    End While
                    End Using

                    ' After the loop the counter equals lines read, so removing the header line
                    ' leaves the detail count; a header-only file goes from 1 to 0.
                    If nPriceCount <> 0 Then
                        nPriceCount -= 1 'deduct the header line
                    End If
                End If

            End If

            'ST-1477 change to use bndcp file
            sPriceStgPath = GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "csvBNDCP", " AND Inactive = 0")

            'Price
            If sPriceStgPath <> "0" Then 'read from CSV
                Dim fileReader As String
                Dim arrs() As String

                ' The second source is BPAMSTP plus today's date from the csvBNDCP path, with no
                ' fallback path; its detail records use the same 30-character layout as the first
                ' file.
                If System.IO.File.Exists(sPriceStgPath & "\BPAMSTP" & Date.Now.ToString("yyyyMMdd") & ".csv") Then
                    Using sr2 As New System.IO.StreamReader(sPriceStgPath & "\BPAMSTP" & Date.Now.ToString("yyyyMMdd") & ".csv")

                    While sr2.Peek() <> -1
                        fileReader = sr2.ReadLine()
                        ' nBNDACount is kept separate from nPriceCount so each file's header line
                        ' is skipped and deducted on its own.
                        If nBNDACount <> 0 Then
                            arrs = fileReader.Split(",")
                            strFinal.Append(String.Format("{0,2}", "B")) 'Record Type
                            strFinal.Append(String.Format("{0,2}", "8")) 'Function Code
                            strFinal.Append(String.Format("{0,12}", arrs(1))) 'Security Code
                            strFinal.Append(String.Format("{0,1}", "P")) 'Price Code
                            strFinal.Append(String.Format("{0,1}", "3")) 'Decimal Positions (This is fixed to 3)
                            ' This file takes its price from column 5 instead of column 9, with
                            ' the same ×1000 scaling.
                            strFinal.Append(String.Format("{0,12}", arrs(4) * 1000))
                            strFinal.AppendLine()
                        End If
                        nBNDACount += 1
                    End While
                    End Using

                    If nBNDACount <> 0 Then
                        nBNDACount -= 1 'deduct the header line
                    End If
                End If

            End If

            ' Trailer is "09END", three spaces, then the combined count right-aligned in 5
            ' characters, e.g. 12 + 30 records gives "   42"; a count above 99999 widens the field
            ' rather than being cut.
            strFinal.Append(String.Format("{0,5}", "09END"))
            strFinal.Append(String.Format("{0,3}", ""))
            strFinal.Append(String.Format("{0,5}", nPriceCount + nBNDACount))


            ' The outbound setting is concatenated directly, so it must end with a path separator;
            ' the fixed-name file is overwritten each run (append False).
            Dim sFilePath As String = GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "f5318iprc.inc"
            Dim outputFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(sFilePath, False, System.Text.Encoding.Default)
            outputFile.WriteLine(strFinal.ToString)
            outputFile.Close()

            ' On success, an r_sErrMsg of "SFTP_OFF" leaves the file in the outbound folder under
            ' its fixed name. Any other success renames it with today's date and moves it to
            ' Archive, overwriting an archived file of the same name.
            If SFTPFileUpdate(sFilePath, r_sErrMsg) = True Then

                If r_sErrMsg <> "SFTP_OFF" Then

                    Dim sArchivePath As String = GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "Archive\"

                    Dim sNewFileName As String = "f5318iprc_" & Date.Now.ToString("yyyyMMdd") & ".inc"
                    ' RenameFile takes only the new name and keeps the file in the same folder,
                    ' which is why MoveFile then builds the source path from the outbound folder.
                    My.Computer.FileSystem.RenameFile(sFilePath, sNewFileName)
                    My.Computer.FileSystem.MoveFile(GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & sNewFileName, sArchivePath & System.IO.Path.GetFileName(sNewFileName), True)
                End If
            Else
                ' A False result from SFTPFileUpdate is turned into an exception so the shared
                ' catch block writes the error file; the message already set by SFTPFileUpdate is
                ' kept.
                Throw New Exception
            End If

            ' The audit entry is written only after the file and upload steps succeed, and counts
            ' records from both CSV files.
            AuditLog_Manual("EXPORT", "Bloomberg AIM BPAM File", nPriceCount + nBNDACount & " record(s) exported.", "BPAM")

            Return True

        Catch ex As Exception
            ' r_sErrMsg is only overwritten when empty, so a message left by SFTPFileUpdate wins
            ' over the generic exception text.
            If r_sErrMsg = "" Then
                r_sErrMsg = ex.Message
            End If
            ' Error files are stamped to the second, so repeated failures in different seconds
            ' each keep their own file.
            Dim outputFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "BPAM-Error" & Date.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
            outputFile.WriteLine(r_sErrMsg)
            outputFile.Close()
        End Try
    End Function

    Public Shared Function GenerateNAV_Inc(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
        Try
            ' Same header layout as the price file, except "NAV" sits in the first filler slot
            ' (padded to " NAV"), the function code is "036" and the job sequence is "34" (padded
            ' to "  34").
            GenerateNAV_Inc = False
            Dim strFinal As New Text.StringBuilder
            strFinal.Append(String.Format("{0,1}", "F")) 'File Identifier
            strFinal.Append(String.Format("{0,3}", "V01")) 'File Format
            strFinal.Append(String.Format("{0,4}", "NAV")) 'Filler
            strFinal.Append(String.Format("{0,3}", "036")) 'Function Code
            strFinal.Append(String.Format("{0,8}", Date.Now.ToString("HH:mm:ss"))) 'File Creation Time
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,8}", Date.Now.ToString("yyyyMMdd"))) 'Data Date
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,4}", "34")) 'Job Sequence Number
            strFinal.Append(String.Format("{0,5}", "")) 'Filler
            strFinal.Append(String.Format("{0,5}", "5318")) 'From Entity 
            strFinal.Append(String.Format("{0,2}", "")) 'Filler
            strFinal.Append(String.Format("{0,1}", "")) 'Through Entity 
            strFinal.Append(String.Format("{0,2}", "")) 'Filler
            strFinal.AppendLine()
            Dim nNAVCount As Integer = 0
            Dim da As New DsProGenBoTableAdapters.pBoDORDAVIONavTwrrHst_BloombergAIMTableAdapter
            da.Connection = GetConnection()
            Dim dt As New DsProGenBo.pBoDORDAVIONavTwrrHst_BloombergAIMDataTable
            ' The rows are fetched for the date GetLstBizDateByDate derives from v_dtBizDate, not
            ' for v_dtBizDate itself; the empty table created above is simply replaced.
            dt = da.GetDataByDate(GetLstBizDateByDate(v_dtBizDate))
            nNAVCount = dt.Rows.Count

            ' Each detail record is 34 characters: fund code (8), "Y", three spaces, NAV (20) and
            ' " 2".
            For ctr = 0 To dt.Rows.Count - 1
                strFinal.Append(String.Format("{0,8}", dt(ctr).qFundCode))
                strFinal.Append(String.Format("{0,1}", "Y"))
                strFinal.Append(String.Format("{0,3}", ""))
                ' Math.Round defaults to rounding midpoints to even, so a Decimal NAV of 2.345
                ' becomes 2.34 before padding to 20 characters.
                strFinal.Append(String.Format("{0,20}", Math.Round(dt(ctr).NAV, 2)))
                strFinal.Append(String.Format("{0,2}", "2"))
                strFinal.AppendLine()
            Next
            strFinal.Append(String.Format("{0,5}", "09END"))
            strFinal.Append(String.Format("{0,3}", ""))
            strFinal.Append(String.Format("{0,5}", nNAVCount))

            Dim sFilePath As String = GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "f5318inav.inc" 'ST-1918 Change file name
            Dim outputFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(sFilePath, False, System.Text.Encoding.Default)
            outputFile.WriteLine(strFinal.ToString)
            outputFile.Close()

            ' Upload and archive follow the same rules as the price file, with f5318inav_ plus
            ' today's date as the archived name.
            If SFTPFileUpdate(sFilePath, r_sErrMsg) = True Then

                If r_sErrMsg <> "SFTP_OFF" Then

                    Dim sArchivePath As String = GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "Archive\"

                    Dim sNewFileName As String = "f5318inav_" & Date.Now.ToString("yyyyMMdd") & ".inc"
                    My.Computer.FileSystem.RenameFile(sFilePath, sNewFileName)
                    My.Computer.FileSystem.MoveFile(GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & sNewFileName, sArchivePath & sNewFileName, True)
                End If
            Else
                Throw New Exception
            End If

            ' The audit count is the number of rows returned by the query, which equals the detail
            ' records written.
            AuditLog_Manual("EXPORT", "Bloomberg AIM NAV File", nNAVCount & " record(s) exported.", "NAV")

            Return True

        Catch ex As Exception
            If r_sErrMsg = "" Then
                r_sErrMsg = ex.Message
            End If
            Dim outputFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "NAV-Error" & Date.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
            outputFile.WriteLine(r_sErrMsg)
            outputFile.Close()
        End Try
    End Function
    'TTSPBI-946
    Public Shared Function GenerateINJWTD_Inc(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
        Try
            ' Header uses function code "031" and job sequence "282", otherwise the same
            ' 54-character layout as the other files.
            GenerateINJWTD_Inc = False
            Dim strFinal As New Text.StringBuilder
            strFinal.Append(String.Format("{0,1}", "F")) 'File Identifier
            strFinal.Append(String.Format("{0,3}", "V01")) 'File Format
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,3}", "031")) 'Function Code
            strFinal.Append(String.Format("{0,8}", Date.Now.ToString("HH:mm:ss"))) 'File Creation Time
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,8}", Date.Now.ToString("yyyyMMdd"))) 'Data Date
            strFinal.Append(String.Format("{0,4}", "")) 'Filler
            strFinal.Append(String.Format("{0,4}", "282")) 'Job Sequence Number
            strFinal.Append(String.Format("{0,5}", "")) 'Filler
            strFinal.Append(String.Format("{0,5}", "5318")) 'From Entity 
            strFinal.Append(String.Format("{0,2}", "")) 'Filler
            strFinal.Append(String.Format("{0,1}", "")) 'Through Entity 
            strFinal.Append(String.Format("{0,2}", "")) 'Filler
            strFinal.AppendLine()

            Dim nINJWTDCount As Integer = 0
            Dim da As New DsProCshFoTableAdapters._FoCshBankDetail_BloombergAIM_CNCRTableAdapter
            da.Connection = GetConnection()
            Dim dt As New DsProCshFo._FoCshBankDetail_BloombergAIM_CNCRDataTable
            ' GetData takes no date, so every row the adapter returns is exported; v_dtBizDate
            ' only fills the Effective Date and Tran Date fields.
            dt = da.GetData
            nINJWTDCount = dt.Rows.Count

            ' Each detail record is 282 characters wide, with most fields written as blank padding
            ' of their set width.
            For ctr = 0 To dt.Rows.Count - 1
                strFinal.Append(String.Format("{0,8}", v_dtBizDate.ToString("yyyyMMdd"))) 'Effective Date
                strFinal.Append(String.Format("{0,8}", dt(ctr).qFundCode)) 'Entity Code
                strFinal.Append(String.Format("{0,3}", "2")) 'Origin Code
                ' CapitalInOut keeps its sign, so a withdrawal appears as a negative amount
                ' right-aligned in 21 characters after rounding to two decimals.
                strFinal.Append(String.Format("{0,21}", Math.Round(dt(ctr).CapitalInOut, 2))) 'Tran Amount
                strFinal.Append(String.Format("{0,21}", "")) 'Tran Par
                strFinal.Append(String.Format("{0,21}", "")) 'Asset Tran Amount
                ' Currency is fixed to MYR and the transaction code to INJWTD for every row.
                strFinal.Append(String.Format("{0,3}", "MYR")) 'Tran Currency
                strFinal.Append(String.Format("{0,6}", "INJWTD")) 'Tran Code
                strFinal.Append(String.Format("{0,8}", v_dtBizDate.ToString("yyyyMMdd"))) 'Tran Date
                strFinal.Append(String.Format("{0,40}", "")) 'Valuation Level
                strFinal.Append(String.Format("{0,40}", "")) 'Valuation Level Reference
                strFinal.Append(String.Format("{0,6}", "")) 'Settle Currency
                strFinal.Append(String.Format("{0,40}", "")) 'Identifier
                strFinal.Append(String.Format("{0,15}", "")) 'Identifier Code Type
                strFinal.Append(String.Format("{0,21}", "")) 'Price
                strFinal.Append(String.Format("{0,21}", "")) 'Asset Price
                strFinal.AppendLine()
            Next
            strFinal.Append(String.Format("{0,5}", "09END"))
            strFinal.Append(String.Format("{0,3}", ""))
            strFinal.Append(String.Format("{0,5}", nINJWTDCount))

            Dim sFilePath As String = GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "f5318icsh.inc" 'ST-1918 Change file name
            Dim outputFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(sFilePath, False, System.Text.Encoding.Default)
            outputFile.WriteLine(strFinal.ToString)
            outputFile.Close()

            ' Same upload and archive rules as the other generators, archiving as f5318icsh_ plus
            ' today's date.
            If SFTPFileUpdate(sFilePath, r_sErrMsg) = True Then

                If r_sErrMsg <> "SFTP_OFF" Then

                    Dim sArchivePath As String = GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "Archive\"

                    Dim sNewFileName As String = "f5318icsh_" & Date.Now.ToString("yyyyMMdd") & ".inc"
                    My.Computer.FileSystem.RenameFile(sFilePath, sNewFileName)
                    My.Computer.FileSystem.MoveFile(GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & sNewFileName, sArchivePath & System.IO.Path.GetFileName(sNewFileName), True)
                End If
            Else
                Throw New Exception
            End If

            ' Audit entry is written only on the success path, with the row count from the
            ' adapter.
            AuditLog_Manual("EXPORT", "Bloomberg AIM Cash INJ WTD File", nINJWTDCount & " record(s) exported.", "INJWTD")

            Return True

        Catch ex As Exception
            ' As in the other generators, an existing message from SFTPFileUpdate is kept in
            ' preference to the exception text.
            If r_sErrMsg = "" Then
                r_sErrMsg = ex.Message
            End If
            Dim outputFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(GetSetting(g_CompanyID, "BloombergAIMPath_Outbound") & "INJWTD-Error" & Date.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
            outputFile.WriteLine(r_sErrMsg)
            outputFile.Close()
        End Try
    End Function

End Class
End Namespace
