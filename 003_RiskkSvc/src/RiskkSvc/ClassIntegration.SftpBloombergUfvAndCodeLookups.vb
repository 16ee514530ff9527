' Gathers shared integration helpers: uploading generated files by SFTP to two destinations,
' filling a Bloomberg position workbook from an Excel template, and a set of reference-data
' lookups and validations used while importing and checking transactions. Every configurable
' value, from hosts and key files to folders and file-name templates, is read through
' FendarenUtility.GetSetting keyed by g_CompanyID. Each lookup builds its own table adapter on
' FendarenCommon.GetConnection, runs one query, and then reads either the row count or the first
' row, so when several rows match only the first counts. The upload and workbook methods report
' problems through the ByRef r_sErrMsg argument instead of throwing.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor
Imports System.Windows.Forms
Imports System.Linq
Imports System.IO.Compression
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Renci.SshNet
Imports SendGrid
Imports SendGrid.Helpers.Mail
Imports Newtonsoft.Json
Imports System.Dynamic
Imports RTF

Namespace RiskkSvc

Partial Public Class ClassIntegration


    ''' <summary>
    ''' Builds an Excel-style number or date format for a type name, matched case-insensitively; an
    ''' unknown type gives an empty string. Only CUST uses v_iNoDec: 10^n is printed and its leading
    ''' 1 dropped to get n zeros, so 2 gives 100, then "00", then ".00", and the positive section
    ''' reads ##,###,##0.00. A v_iNoDec of 0 gives 1, which fails the &gt; 1 test, so no decimal
    ''' point is added, and a negative count gives a fraction with the same result. Number formats
    ''' have three sections: positive, negative in red brackets, and zero shown as a dash.
    ''' </summary>
    Private Shared Function GetFormatString(ByVal v_sType As String, Optional ByVal v_iNoDec As Integer = 2) As String

        Dim sFmt As String = ""
        Dim sDecPoint As String = ""
        Dim dblDecPoint As Double
        dblDecPoint = 10 ^ v_iNoDec

        If dblDecPoint > 1 Then
            sDecPoint = "." & Mid(CInt(dblDecPoint).ToString, 2)
        End If

        Select Case UCase(v_sType)
            Case "MONEY"
                sFmt = "##,###,##0.00############;[Red](##,###,##.00############);-"
            Case "RATE"
                sFmt = "##,###,##0.00000000;[Red](##,###,##.00000000);-"
            Case "FLOAT"
                sFmt = "##,###,##0.00000000;[Red](##,###,##.00000000);-"
            Case "PRICE"
                sFmt = "##,###,##0.00000000;[Red](##,###,##.00000000);-"
            Case "CUST"
                sFmt = "##,###,##0" & sDecPoint & ";[Red](##,###,##0" & sDecPoint & ");-"
            Case "DATE"
                sFmt = "yyyyMMdd"
            Case "DATE2"
                sFmt = "MM/dd/yyyy"
        End Select
        Return sFmt

    End Function

    ''' <summary>
    ''' True when the fund code has a row in the fund-group assignment table under the group
    ''' Bloomberg_AIM; membership of any other group does not count.
    ''' </summary>
    Private Shared Function ValidateBloombergAIMFund(ByVal v_sFundCode As String) As Boolean

        ValidateBloombergAIMFund = False

        Dim dtBloombergAIMFunds As New dsSDFTran.aaDORDAVIOFundGrpAssignSdfDataTable
        Dim adpBloombergAIMFunds As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundGrpAssignSdfTableAdapter
        adpBloombergAIMFunds.Connection = FendarenCommon.GetConnection

        dtBloombergAIMFunds = adpBloombergAIMFunds.GetDataByFundGrpCode(v_sFundCode, "Bloomberg_AIM")

        If dtBloombergAIMFunds.Rows.Count > 0 Then
            ValidateBloombergAIMFund = True
        Else
            ValidateBloombergAIMFund = False
        End If

    End Function

    ''' <summary>
    ''' Uploads one local file by SFTP into /BloombergAIM/outbound/ under its own file name,
    ''' authenticating with a private key file named in settings. When the SFTPEnable setting is
    ''' off, nothing is sent but the method still returns True and sets r_sErrMsg to SFTP_OFF, so
    ''' callers must read the message to tell a skipped upload from a real one. Any exception, such
    ''' as a missing key file, a refused connection or an unreadable source file, is caught, its
    ''' message goes into r_sErrMsg and the result stays False.
    ''' </summary>
    Public Shared Function SFTPFileUpdate(v_sFilePath As String, ByRef r_sErrMsg As String) As Boolean
        Dim blnResult As Boolean

        Try
            'Default

            blnResult = False

            'Start
            ' Connect and Upload to Bloomberg SFTP Server
            If FendarenUtility.GetSetting(g_CompanyID, "SFTPEnable") = True Then

                Dim PKFilePath = FendarenUtility.GetSetting(g_CompanyID, "SFTPPrivateKey")
                Dim pk = New PrivateKeyFile(PKFilePath)
                Dim host = FendarenUtility.GetSetting(g_CompanyID, "SFTPHost")
                Dim username = FendarenUtility.GetSetting(g_CompanyID, "SFTPUsername")

                ' The Using blocks dispose the client and the file stream even when the upload
                ' throws, which also closes the SFTP session.
                Using sftp = New SftpClient(host, username, New PrivateKeyFile() {pk})

                    sftp.Connect()

                    If sftp.IsConnected Then
                        Using uploadStream As Stream = File.OpenRead(v_sFilePath)
                            sftp.UploadFile(uploadStream, "/BloombergAIM/outbound/" & Path.GetFileName(v_sFilePath))
                        End Using
                    End If
                End Using

                ' Reached only when nothing in the block above threw.
                blnResult = True
            Else
                r_sErrMsg = "SFTP_OFF"
                blnResult = True
            End If

        Catch ex As Exception
            r_sErrMsg = ex.Message
        End Try
        Return blnResult
    End Function

    ''' <summary>
    ''' Same upload pattern as SFTPFileUpdate but with the Aladdin settings and the
    ''' /IMS_Pos_Outbound/ remote folder, and with no return value, so success or failure is read
    ''' only from r_sErrMsg. After the upload, the local file is renamed and moved into an Archive
    ''' subfolder, so the outbound folder keeps only files that have not been sent.
    ''' </summary>
    Public Shared Sub SFTPFileUpdateAladdin(v_sFilePath As String, ByRef r_sErrMsg As String)
        Try
            'Default

            'Start
            ' Connect and Upload to Aladdin SFTP Server
            If FendarenUtility.GetSetting(g_CompanyID, "SFTPEnableAladdin") = True Then

                Dim PKFilePath = FendarenUtility.GetSetting(g_CompanyID, "SFTPPrivateKeyAladdin")
                Dim pk = New PrivateKeyFile(PKFilePath)
                Dim host = FendarenUtility.GetSetting(g_CompanyID, "SFTPHostAladdin")
                Dim username = FendarenUtility.GetSetting(g_CompanyID, "SFTPUsernameAladdin")

                Using sftp = New SftpClient(host, username, New PrivateKeyFile() {pk})

                    sftp.Connect()

                    If sftp.IsConnected Then
                        Using uploadStream As Stream = File.OpenRead(v_sFilePath)
                            sftp.UploadFile(uploadStream, "/IMS_Pos_Outbound/" & Path.GetFileName(v_sFilePath))
                        End Using
                    End If
                End Using

            Else
                r_sErrMsg = "SFTP_OFF"
            End If

            ' With the Aladdin switch off, this test keeps the file in place for a later run.
            ' Because r_sErrMsg is ByRef, when the switch is on the value tested is whatever the
            ' caller passed in.
            If r_sErrMsg <> "SFTP_OFF" Then
                Dim sDestPath As String = FendarenUtility.GetSetting(g_CompanyID, "AladdinDailyPosition_Outbound") & "Archive\"
                Dim sFileName As String
                ' archive only after upload

                sFileName = "pos_MY_DLY_" & Date.Now.AddDays(-1).ToString("yyyyMMdd") & "_" & Date.Now.ToString("yyyyMMdd") & ".csv"

                ' RenameFile keeps the file in its own folder, while the next line moves it out of
                ' the AladdinDailyPosition_Outbound folder, so v_sFilePath is expected to lie in
                ' that folder. The move overwrites an archived file of the same name.
                My.Computer.FileSystem.RenameFile(v_sFilePath, sFileName)
                My.Computer.FileSystem.MoveFile(FendarenUtility.GetSetting(g_CompanyID, "AladdinDailyPosition_Outbound") & sFileName, sDestPath & Path.GetFileName(sFileName), True)
            End If

        Catch ex As Exception
            ' Any failure is also written to a timestamped SFTP-Error text file in the outbound
            ' folder, so an unattended run leaves a trace. An error while writing that file is not
            ' caught here.
            r_sErrMsg = ex.Message
            Dim txtWrPath As System.IO.StreamWriter
            txtWrPath = My.Computer.FileSystem.OpenTextFileWriter(FendarenUtility.GetSetting(g_CompanyID, "AladdinDailyPosition_Outbound") & "SFTP-Error" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".txt", False)
            txtWrPath.WriteLine(r_sErrMsg)
            txtWrPath.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills a position workbook for v_dtHistDate from an Excel template and saves it under a dated
    ''' name in the CrystalReportPath folder. The BloombergIntegrationPosFileName setting holds a
    ''' name with a date format in angle brackets: for "Pos &lt;yyyyMMdd&gt;.xlsx" the template read
    ''' is "Pos.xlsx", and the output is "Pos ", then the date formatted as yyyyMMdd, then ".xlsx".
    ''' The method stops with a message when the setting is 0, when the template is missing or when
    ''' the output already exists, so an existing dated file is never overwritten.
    ''' </summary>
    Public Shared Function GenerateBloombergIntegrationUFV(ByVal v_dtHistDate As Date, ByRef r_sErrMsg As String) As Boolean

        Dim pID As Integer
        Dim p As IntPtr = IntPtr.Zero

        Try
            GenerateBloombergIntegrationUFV = False
            Dim iRecord As Integer = 0
            Dim iColumn As Integer = 0
            ' A dedicated Excel instance is started up front. Its main window handle is kept in p
            ' so that the owning process can be found and killed later, because closing the
            ' workbook alone would leave Excel running.
            Dim oXLAppToKill As New Microsoft.Office.Interop.Excel.Application

            p = New IntPtr(oXLAppToKill.Parent.Hwnd)
            Dim sPath As String
            Dim Row, Col As Integer
            Dim dtHolding As New DsProGenBo.sp_GetBloombergIntegrationPositionDataTable
            Dim adpHolding As New Global.RiskkSvc.DsProGenBoTableAdapters.sp_GetBloombergIntegrationPositionTableAdapter
            Dim sFileDestination As String
            Dim sFileOriginal As String
            Dim isDoubleExtension As Boolean
            Dim sFExtension As Object

            adpHolding.Connection = FendarenCommon.GetConnection

            sPath = FendarenUtility.GetSetting(g_CompanyID, "CrystalReportPath")
            sFileOriginal = FendarenUtility.GetSetting(g_CompanyID, "BloombergIntegrationPosFileName")

            If sFileOriginal = "0" Then
                r_sErrMsg = "BloombergIntegrationPosFileName not found in settings."
                Exit Function
            End If

            If sFileOriginal.Contains("<") = True Then

                ' The text between < and > is used as the .NET date format. The second substring
                ' keeps the brackets so that the whole placeholder can be replaced. Only the first
                ' < and the first > are used.
                Dim sDateSeparator As String = sFileOriginal.Substring(sFileOriginal.IndexOf("<") + 1, sFileOriginal.IndexOf(">") - sFileOriginal.IndexOf("<") - 1)
                Dim sFormatSeperator As String = sFileOriginal.Substring(sFileOriginal.IndexOf("<"), sFileOriginal.IndexOf(">") - sFileOriginal.IndexOf("<") + 1)
                sFileDestination = sFileOriginal.Replace(sFormatSeperator, Format(v_dtHistDate, sDateSeparator))
                ' The template name is the setting with the placeholder and one space before it
                ' removed, so a placeholder that has no space before it stays in the template
                ' name.
                sFExtension = sFileOriginal.Replace(" " & sFormatSeperator, "") ' Remove Separator with space
                isDoubleExtension = False
            Else
                sFileDestination = sFileOriginal
                sFExtension = sFileOriginal
                isDoubleExtension = True
            End If

            'check whether the file exists
            If File.Exists(sPath & sFExtension) = False Then
                r_sErrMsg = "Output File: " & sFExtension & " not found."
                Exit Function
            End If

            If File.Exists(sPath & sFileDestination) = True Then
                r_sErrMsg = "Output File: " & sFileDestination & " already exist in destination folder."
                Exit Function
            End If


            'Default

            If isDoubleExtension = False Then
                ' iRecord and iColumn are passed to the query and then serve as the worksheet row
                ' and column where the first value is placed.
                dtHolding = adpHolding.GetBIPositionByDate(v_dtHistDate, iRecord, iColumn)

                If dtHolding.Rows.Count > 0 Then

                    Dim oXLArchive As Microsoft.Office.Interop.Excel.Workbook
                    oXLArchive = oXLAppToKill.Workbooks.Open(sPath & sFExtension) 'open file
                    Dim oXLSheet As Microsoft.Office.Interop.Excel.Worksheet

                    oXLSheet = CType(oXLArchive.Sheets("Data"), Microsoft.Office.Interop.Excel.Worksheet)

                    Dim iRecordCount As Integer = dtHolding.Rows.Count
                    Dim iColumnCount As Integer = dtHolding.Columns.Count

                    ' Copies the result table into the Data sheet cell by cell, row by row,
                    ' starting at (iRecord, iColumn). Excel cell indexes start at 1.
                    For Row = 0 To iRecordCount - 1
                        For Col = 0 To iColumnCount - 1
                            oXLSheet.Cells(iRecord + Row, iColumn + Col) = dtHolding.Rows(Row).Item(Col)
                        Next
                    Next

                    oXLArchive.SaveAs(sPath & sFileDestination)
                    oXLArchive.Close()

                    ' Uses the Win32 GetWindowThreadProcessId function to find the process that
                    ' owns the saved window handle, then kills it. Clearing p stops the Finally
                    ' block from trying to kill the process a second time.
                    GetWindowThreadProcessId(p, pID)
                    Dim myProcess As Process = Process.GetProcessById(pID)
                    myProcess.Kill()
                    p = IntPtr.Zero

                    r_sErrMsg = "Holding data generated for " & v_dtHistDate
                Else
                    r_sErrMsg = "No holding data on " & v_dtHistDate
                    ' Leaving here still runs the Finally block, which kills Excel because p is
                    ' still set; the same holds for the earlier exits after Excel was started.
                    Exit Function
                End If
            End If

            GenerateBloombergIntegrationUFV = True

        Catch ex As Exception
            ' The error message is returned through r_sErrMsg, and the Excel process is killed
            ' before p is cleared.
            r_sErrMsg = ex.Message
            GetWindowThreadProcessId(p, pID)
            Dim myProcess As Process = Process.GetProcessById(pID)
            myProcess.Kill()
            p = IntPtr.Zero
        Finally
            ' Runs on every path that leaves with p still set, including an Exit Function inside
            ' the Try.
            If p <> IntPtr.Zero Then
                GetWindowThreadProcessId(p, pID)
                Process.GetProcessById(pID).Kill()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Classifies a security looked up by SEDOL code. A null maturity date on the first matching
    ''' row gives equity (EQT), any maturity date gives bond (BND), and no match gives an empty
    ''' string.
    ''' </summary>
    Public Shared Function GetProductTypeByStockCode(v_sStockCode As String) As String

        Dim dtSecuritySDFData As New dsSDFTran.TmpSecuritySdfDataTable
        Dim dtSecuritySDFAdpt As New Global.RiskkSvc.dsSDFTranTableAdapters.TmpSecuritySdfTableAdapter
        dtSecuritySDFAdpt.Connection = FendarenCommon.GetConnection

        dtSecuritySDFData = dtSecuritySDFAdpt.GetDataBySEDOL(v_sStockCode)


        If dtSecuritySDFData.Rows.Count > 0 Then
            If dtSecuritySDFData.Item(0).IsMATURE_DATENull = True Then
                GetProductTypeByStockCode = "EQT"
            Else
                GetProductTypeByStockCode = "BND"
            End If
        Else
            GetProductTypeByStockCode = ""
        End If

    End Function

    ''' <summary>
    ''' Returns the local currency code of the first security row that matches the SEDOL, or an
    ''' empty string when none matches.
    ''' </summary>
    Public Shared Function GetXenosStockCurrencyBySedol(v_sSedol As String) As String

        Dim dtSecuritySDFData As New dsSDFTran.TmpSecuritySdfDataTable
        Dim dtSecuritySDFAdpt As New Global.RiskkSvc.dsSDFTranTableAdapters.TmpSecuritySdfTableAdapter
        dtSecuritySDFAdpt.Connection = FendarenCommon.GetConnection

        dtSecuritySDFData = dtSecuritySDFAdpt.GetDataBySEDOL(v_sSedol)


        If dtSecuritySDFData.Rows.Count > 0 Then
            GetXenosStockCurrencyBySedol = dtSecuritySDFData.Item(0).LOC_CRRNCY_CD
        Else
            GetXenosStockCurrencyBySedol = ""
        End If

    End Function

    ''' <summary>
    ''' Resolves an external stock code to the local code in two steps: first the security master by
    ''' stock code, then the stock mapping table by external code, whatever its source. N/A means
    ''' neither lookup found a row.
    ''' </summary>
    Public Shared Function GetStockLocalCodeByExtCode(v_sExtCode As String) As String
        Dim dtSecuritySDF As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim adpSecuritySDF As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        adpSecuritySDF.Connection = FendarenCommon.GetConnection

        dtSecuritySDF = adpSecuritySDF.GetDataByStockCode(v_sExtCode)

        If dtSecuritySDF.Rows.Count > 0 Then
            GetStockLocalCodeByExtCode = dtSecuritySDF.Item(0).qStockCode
        Else
            Dim dtPRILEDORMapStock As New DsProGenFo.FoPRILEDORMapStockPdfDataTable
            Dim dtPRILEDORMapStockAdpt As New Global.RiskkSvc.DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
            dtPRILEDORMapStockAdpt.Connection = FendarenCommon.GetConnection

            dtPRILEDORMapStock = dtPRILEDORMapStockAdpt.GetDataByExtCode(v_sExtCode)

            If dtPRILEDORMapStock.Rows.Count > 0 Then
                GetStockLocalCodeByExtCode = dtPRILEDORMapStock.Item(0).qLocalCode
            Else
                GetStockLocalCodeByExtCode = "N/A"
            End If
        End If


    End Function

    ''' <summary>
    ''' The reverse of the mapping lookup above. For a given source and local code it returns the
    ''' external code of the first mapping row, or N/A.
    ''' </summary>
    Public Shared Function GetMapStockCodeBySource_LocalCode(v_sSource As String, v_sLocalCode As String) As String

        Dim dtPRILEDORMapStock As New DsProGenFo.FoPRILEDORMapStockPdfDataTable
        Dim dtPRILEDORMapStockAdpt As New Global.RiskkSvc.DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        dtPRILEDORMapStockAdpt.Connection = FendarenCommon.GetConnection

        dtPRILEDORMapStock = dtPRILEDORMapStockAdpt.GetExtCodeByLocalCodeAndSourceType(v_sLocalCode, v_sSource)

        If dtPRILEDORMapStock.Rows.Count > 0 Then
            GetMapStockCodeBySource_LocalCode = dtPRILEDORMapStock.Item(0).qExtCode
        Else
            GetMapStockCodeBySource_LocalCode = "N/A"
        End If

    End Function

    ''' <summary>
    ''' Maps an external fund code from a named source to the local fund code, returning N/A when no
    ''' mapping row exists.
    ''' </summary>
    Public Shared Function GetMapFundCodeBySource_ExtCode(v_sSource As String, v_sExtCode As String) As String

        Dim dtPRILEDORMapFund As New DsProGenFo.FoPRILEDORMapFundPdfDataTable
        Dim dtPRILEDORMapFundAdpt As New Global.RiskkSvc.DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        dtPRILEDORMapFundAdpt.Connection = FendarenCommon.GetConnection

        dtPRILEDORMapFund = dtPRILEDORMapFundAdpt.GetDataBySourceType_ExtCode(v_sSource, v_sExtCode)

        If dtPRILEDORMapFund.Rows.Count > 0 Then
            GetMapFundCodeBySource_ExtCode = dtPRILEDORMapFund.Item(0).qLocalCode
        Else
            GetMapFundCodeBySource_ExtCode = "N/A"
        End If

    End Function

    ''' <summary>
    ''' True when at least one fund master row has this code.
    ''' </summary>
    Public Shared Function ValidateFundCode(ByVal v_sFundCode As String) As Boolean
        Dim dtFund As New dsSDFTran.aaDORDAVIOFundSdfDataTable
        Dim adpFund As New Global.RiskkSvc.dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        adpFund.Connection = FendarenCommon.GetConnection

        dtFund = adpFund.GetDataByCode(v_sFundCode)
        If dtFund.Rows.Count > 0 Then
            ValidateFundCode = True
        Else
            ValidateFundCode = False
        End If
    End Function

    ''' <summary>
    ''' True when the currency code exists in the currency table.
    ''' </summary>
    Public Shared Function ValidateCurrencyCode(ByVal v_sCurrencyCode As String) As Boolean
        Dim dtCurrency As New dsSDFCommon.aaDORDAVIOCurrencySdfDataTable
        Dim adpCurrency As New Global.RiskkSvc.dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        adpCurrency.Connection = FendarenCommon.GetConnection

        dtCurrency = adpCurrency.GetDataByCurrCode(v_sCurrencyCode)
        If dtCurrency.Rows.Count > 0 Then
            ValidateCurrencyCode = True
        Else
            ValidateCurrencyCode = False
        End If
    End Function

    ''' <summary>
    ''' True when a back-office position transaction has this voucher ID with reversal flag 0.
    ''' FetchTransactionDataByReferenceNumber runs the same query to copy fields.
    ''' </summary>
    Public Shared Function CheckRefNoExistReversalFlag0(v_sRefNo As String) As Boolean

        Dim dtBoTrnFileFo As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim adpBoTrnFileFo As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        adpBoTrnFileFo.Connection = FendarenCommon.GetConnection

        dtBoTrnFileFo = adpBoTrnFileFo.GetDataByVoucherIDReversalFlag0(v_sRefNo)
        If dtBoTrnFileFo.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Not a pure check. When the reference number is not found in back office, every front-office
    ''' transaction row with that reference number is deleted, and the deletion is saved before
    ''' False is returned. Cash in/out files are matched against manual journal IDs, and every other
    ''' category against position transaction voucher IDs regardless of reversal flag. A True result
    ''' leaves the front-office rows untouched.
    ''' </summary>
    Public Shared Function CheckRefNoExist(v_sRefNo As String, v_sFileCategory As String) As Boolean
        'Check existence of Reference Number
        'v_sRefNo : Reference Number
        'v_sFileCategory : File Category
        'Return CheckRefNoExist - True[Exist], False[Not Exist]

        Select Case v_sFileCategory

            Case "XenosCashInOut"
                Dim dtBoJournal As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
                Dim adpBoJournal As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
                adpBoJournal.Connection = FendarenCommon.GetConnection

                dtBoJournal = adpBoJournal.GetDataByJournalID(v_sRefNo)

                If dtBoJournal.Rows.Count > 0 Then
                    Return True
                Else
                    Dim adpFoTran As New Global.RiskkSvc.DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
                    Dim dtFoTran As New DsProGenFo.FoDORDAVIOTransactionTrnDataTable
                    adpFoTran.Connection = FendarenCommon.GetConnection

                    dtFoTran = adpFoTran.GetDataByReferenceNo(v_sRefNo)

                    If dtFoTran.Rows.Count > 0 Then
                        For iRecord As Integer = 0 To dtFoTran.Rows.Count - 1
                            ' Delete only marks the rows. The Update call below sends the deletes
                            ' to the database, and with no rows it changes nothing.
                            dtFoTran.Item(iRecord).Delete()
                        Next
                    End If
                    adpFoTran.Update(dtFoTran)
                    Return False
                End If
            Case Else
                Dim dtBoTrnFileFo As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                Dim adpBoTrnFileFo As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                adpBoTrnFileFo.Connection = FendarenCommon.GetConnection

                dtBoTrnFileFo = adpBoTrnFileFo.GetDataByVoucherID(v_sRefNo)
                If dtBoTrnFileFo.Rows.Count > 0 Then
                    Return True
                Else
                    Dim adpFoTran As New Global.RiskkSvc.DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
                    Dim dtFoTran As New DsProGenFo.FoDORDAVIOTransactionTrnDataTable
                    adpFoTran.Connection = FendarenCommon.GetConnection

                    dtFoTran = adpFoTran.GetDataByReferenceNo(v_sRefNo)

                    If dtFoTran.Rows.Count > 0 Then
                        For iRecord As Integer = 0 To dtFoTran.Rows.Count - 1
                            dtFoTran.Item(iRecord).Delete()
                        Next
                    End If
                    adpFoTran.Update(dtFoTran)
                    Return False
                End If


        End Select

    End Function

    ''' <summary>
    ''' Fills a front-office row in place from the first back-office position transaction whose
    ''' voucher ID equals its qUniqueRef and whose reversal flag is 0. Several fields are renamed on
    ''' the way: PayDate becomes SettleDate, the settlement-currency gross and net proceeds become
    ''' GrossProceed and NetProceed, and VAT becomes ExpTax. With no match, no fields are copied;
    ''' instead the row gets UploadFlag C and an error description.
    ''' </summary>
    Public Shared Sub FetchTransactionDataByReferenceNumber(ByRef row As DsProGenFo.FoDORDAVIOTransactionTrnRow)

        Dim adpTran As New Global.RiskkSvc.DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim dtTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

        adpTran.Connection = FendarenCommon.GetConnection
        dtTran = adpTran.GetDataByVoucherIDReversalFlag0(row.qUniqueRef)

        If dtTran.Rows.Count > 0 Then
            row.qFundCode = dtTran.Item(0).qFundCode
            row.qStockCode = dtTran.Item(0).qStockCode
            row.qTrnCode = dtTran.Item(0).qTrnCode
            row.qTranMethod = dtTran.Item(0).qTranMethod
            row.qProductType = dtTran.Item(0).qProductType
            row.qCPCode = dtTran.Item(0).qCPCode
            row.SettleDate = dtTran.Item(0).PayDate
            row.MaturityDate = dtTran.Item(0).MaturityDate
            row.SettCurrency = dtTran.Item(0).SettCurrency
            row.UnitFaceValue = dtTran.Item(0).UnitFaceValue
            row.TranPrice = dtTran.Item(0).TranPrice
            row.ExchgRateSF = dtTran.Item(0).ExchgRateSF
            row.GrossProceed = dtTran.Item(0).SCGrossProceed
            row.NetProceed = dtTran.Item(0).SCNetProceed
            row.ExpBrokerageFee = dtTran.Item(0).BrokerageFee
            row.ExpClearingFee = dtTran.Item(0).ClearingFee
            row.ExpStampDuty = dtTran.Item(0).StampDuty
            row.ExpOtherFee = dtTran.Item(0).OtherFee
            row.ExpTax = dtTran.Item(0).VAT
            row.LCD = dtTran.Item(0).LCD
            row.NCD = dtTran.Item(0).NCD
        Else
            row.UploadFlag = "C"
            row.ErrDesc = "Reference Number Not Found in Back Office System."
        End If

    End Sub

    ''' <summary>
    ''' True when the exact pair text exists in the currency pair table. Unlike
    ''' ValidateCurrencyPair, it does not try the reversed order.
    ''' </summary>
    Public Shared Function CheckCurrencyPair(ByVal v_sCurrencyPair As String) As Boolean

        Dim dtCurrencyPair As New dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable
        Dim adpCurrencyPair As New Global.RiskkSvc.dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyPairSdfTableAdapter
        adpCurrencyPair.Connection = FendarenCommon.GetConnection

        dtCurrencyPair = adpCurrencyPair.GetDataByCurrencyPair(v_sCurrencyPair)

        If dtCurrencyPair.Rows.Count > 0 Then
            CheckCurrencyPair = True
        Else
            CheckCurrencyPair = False
        End If

    End Function

    ''' <summary>
    ''' Finds how a pair of currencies is stored by trying buy/sell first and then sell/buy. For buy
    ''' USD and sell MYR it looks up USD/MYR and then MYR/USD, and returns whichever stored row is
    ''' found first. When neither exists, r_sCurrencyPair keeps the value the caller passed in, so a
    ''' miss shows only by comparing against that value.
    ''' </summary>
    Public Shared Sub ValidateCurrencyPair(ByVal v_sBuyCurrency As String, ByVal v_sSellCurrency As String, ByRef r_sCurrencyPair As String)

        Dim dtCurrencyPair As New dsSDFRateRef.aaDORDAVIOCurrencyPairSdfDataTable
        Dim adpCurrencyPair As New Global.RiskkSvc.dsSDFRateRefTableAdapters.aaDORDAVIOCurrencyPairSdfTableAdapter
        adpCurrencyPair.Connection = FendarenCommon.GetConnection

        dtCurrencyPair = adpCurrencyPair.GetDataByCurrencyPair(v_sBuyCurrency & "/" & v_sSellCurrency)

        If dtCurrencyPair.Rows.Count > 0 Then
            r_sCurrencyPair = dtCurrencyPair.Item(0).qCurrencyPair
            Exit Sub
        End If

        dtCurrencyPair = Nothing
        dtCurrencyPair = adpCurrencyPair.GetDataByCurrencyPair(v_sSellCurrency & "/" & v_sBuyCurrency)

        If dtCurrencyPair.Rows.Count > 0 Then
            r_sCurrencyPair = dtCurrencyPair.Item(0).qCurrencyPair
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Tells whether the fund's currency is one side of the trade, and which side. The buy side is
    ''' checked first, so when both currencies equal the fund currency the answer is BUY. When False
    ''' is returned, r_sBuyOrSellInvolve is left unchanged.
    ''' </summary>
    Public Shared Function CheckInvolveFundCurrency(ByVal v_sFundCode As String, ByVal v_sBuyCurrency As String, ByVal v_sSellCurrency As String, ByRef r_sBuyOrSellInvolve As String) As Boolean

        If FendarenUtility.GetFundCurrency(v_sFundCode) = v_sBuyCurrency Then
            r_sBuyOrSellInvolve = "BUY"
            Return True
        ElseIf FendarenUtility.GetFundCurrency(v_sFundCode) = v_sSellCurrency Then
            r_sBuyOrSellInvolve = "SELL"
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True when the counterparty code exists in the counterparty table.
    ''' </summary>
    Public Shared Function ValidateCPCode(ByVal v_sCPCode As String) As Boolean
        Dim dtCP As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable
        Dim adpCP As New Global.RiskkSvc.dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        adpCP.Connection = FendarenCommon.GetConnection

        dtCP = adpCP.GetDataByCPCode(v_sCPCode)
        If dtCP.Rows.Count > 0 Then
            ValidateCPCode = True
        Else
            ValidateCPCode = False
        End If
    End Function

    ''' <summary>
    ''' Returns the counterparty code of the first counterparty row with this BIC code. The miss
    ''' value here is "0", not the N/A used by the mapping lookups.
    ''' </summary>
    Public Shared Function GetCounterPartyCodeByBICCode(v_sBICCode As String) As String
        Dim adpCP As New Global.RiskkSvc.dsSDFCPTableAdapters.aaDORDAVIOCounterPartySdfTableAdapter
        Dim dtCP As New dsSDFCP.aaDORDAVIOCounterPartySdfDataTable

        adpCP.Connection = FendarenCommon.GetConnection
        dtCP = adpCP.GetDataByBICCode(v_sBICCode)

        If dtCP.Rows.Count > 0 Then
            GetCounterPartyCodeByBICCode = dtCP.Item(0).qCPCode
        Else
            GetCounterPartyCodeByBICCode = "0"
        End If

    End Function

    ''' <summary>
    ''' Returns all bond security view rows for the stock code as the query gives them; an unknown
    ''' code gives an empty table.
    ''' </summary>
    Public Shared Function GetBndSecuritysByStockCodeView(ByVal StockCode As String) As dsSDFBond.viewaaBNDSecuritySDFDataTable
        Dim dt As New dsSDFBond.viewaaBNDSecuritySDFDataTable
        Dim da As New Global.RiskkSvc.dsSDFBondTableAdapters.viewaaBNDSecuritySDFTableAdapter

        da.Connection = FendarenCommon.GetConnection

        dt = da.GetDatabyStockCode(StockCode)
        Return dt
    End Function

    ''' <summary>
    ''' True when the product type code has a row in the product type table.
    ''' </summary>
    Public Shared Function ValidateProductType(ByVal v_sProductType As String) As Boolean

        Dim dtProductType As New dsSDFSystem.aaDORDAVIOProductTypeSdfDataTable
        Dim adpProductType As New Global.RiskkSvc.dsSDFSystemTableAdapters.aaDORDAVIOProductTypeSdfTableAdapter
        adpProductType.Connection = FendarenCommon.GetConnection

        dtProductType = adpProductType.GetDataByProductType(v_sProductType)

        If dtProductType.Rows.Count > 0 Then
            ValidateProductType = True
        Else
            ValidateProductType = False
        End If

    End Function


End Class

End Namespace
