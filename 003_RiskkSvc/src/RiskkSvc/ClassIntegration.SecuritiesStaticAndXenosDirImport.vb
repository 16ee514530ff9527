' Loads securities static feeds and Xenos feed files into the database. ImportSecuritiesStaticFile
' reads fixed-name tilde-delimited files from a configured folder. ParseFile turns each one into
' rows of an empty table shaped like its staging table, the rows are bulk-copied in, and the
' source file is replaced by a timestamped copy in a Backup subfolder. LoopXenosDirToImport scans
' the Xenos folder and hands each file to an import routine chosen by a name fragment from
' settings. Those routines share one run number, one transaction table and one list of processed
' price dates. Exchange-rate files wait for a second pass, then FAM price history is archived and
' the collected transactions are validated and saved.
Imports System.Data.SqlClient
Imports ValmeLor
Imports System.Globalization
Imports System.IO
Imports OfficeOpenXml
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports System.Runtime.InteropServices
Imports DevExpress.XtraPrinting
Imports Renci.SshNet

Namespace RiskkSvc
Partial Public Class ClassIntegration

    ''' <summary>
    ''' Returns the product type of the first row the adapter finds for the stock code, or an empty
    ''' string when no row matches.
    ''' </summary>
    Public Shared Function GetSecurityProductType(ByVal v_sStockCode As String) As String
        Dim m_taSdfSecurityInfo As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter()
        m_taSdfSecurityInfo.Connection = RiskkCommon.GetConnection

        Dim m_dtSdfSecurityInfo As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable()
        m_dtSdfSecurityInfo = m_taSdfSecurityInfo.GetDataByStockCode(v_sStockCode)

        If m_dtSdfSecurityInfo.Rows.Count > 0 Then
            Return m_dtSdfSecurityInfo(0).qProductType
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Linear scan on qUniqueRef that stops at the first match. An empty table returns False. Cost
    ''' grows with the number of rows already collected.
    ''' </summary>
    Public Shared Function CheckRecordExistInDT(ByVal v_DT As DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_sRefNo As String) As Boolean
        For intCount As Integer = 0 To v_DT.Rows.Count - 1
            If v_DT(intCount).qUniqueRef = v_sRefNo Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' True only when the fund currency from GetFundCurrency equals the settlement currency. With
    ''' VB string equality, a Nothing result compares equal to an empty settlement currency.
    ''' </summary>
    Public Shared Function FundSettCurrCheck(ByVal v_sFundCode As String, ByVal v_sSettCurrency As String) As Boolean
        Dim taDatSourceFund As New dsSDFTranTableAdapters.aaDORDAVIOFundSdfTableAdapter
        taDatSourceFund.Connection = RiskkCommon.GetConnection
        Dim v_sSdfFundCurr As String = taDatSourceFund.GetFundCurrency(v_sFundCode)
        If v_sSdfFundCurr = v_sSettCurrency Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Works as check-and-record. A date already in the list returns True. A new date is appended
    ''' and returns False, so the first call for a value returns False and every later call with it
    ''' returns True. The caller's list grows through ByRef and is read afterwards.
    ''' </summary>
    Public Shared Function CheckProcessedDateArray(ByRef r_sProcessDate As ArrayList, ByVal v_sDate As String) As Boolean
        If r_sProcessDate.Count > 0 Then
            For Each i As Object In r_sProcessDate
                ' Items are Object, so this is a late-bound comparison of the stored value against
                ' the string.
                If i = v_sDate Then
                    CheckProcessedDateArray = True
                    Exit Function
                End If
            Next
            r_sProcessDate.Add(v_sDate)
            CheckProcessedDateArray = False
        Else
            r_sProcessDate.Add(v_sDate)
            CheckProcessedDateArray = False
        End If
    End Function

    Public Shared Sub ImportSecuritiesStaticFile()
        ' Passed to every bulk load so each new file replaces the staging rows of its own type
        ' instead of adding to them.
        Dim m_bCleanTableBeforeInsert As Boolean = True

        Dim m_strStaticFilePath As String = RiskkUtility.GetSetting(g_CompanyID, "SecuritiesStaticUploadDirectory")
        ' An empty setting or the text "0" is treated as missing, and the whole import stops with
        ' an exception.
        If String.IsNullOrEmpty(m_strStaticFilePath) OrElse m_strStaticFilePath.Equals("0") Then
            Throw New DirectoryNotFoundException("Setting SecuritiesStaticUploadDirectory not found.")
        End If

        ' The backup folder sits inside the upload folder. GetFiles lists only the top level, so
        ' backed-up files do not count toward the file check below.
        Dim m_strBackupPath As String = Path.Combine(m_strStaticFilePath, "Backup")
        If Not Directory.Exists(m_strBackupPath) Then
            Directory.CreateDirectory(m_strBackupPath)
        End If
        Dim m_iFilesCnt As Integer = My.Computer.FileSystem.GetFiles(m_strStaticFilePath).Count
        ' When the folder holds no files, the earlier XENOS_STATIC audit entry is removed before a
        ' new one is written, so only one missing-file entry is kept.
        If m_iFilesCnt = 0 Then 'Check Xenos Static Feed Files Are Exist
            Dim m_taAudit As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
            m_taAudit.Connection = RiskkCommon.GetConnection
            m_taAudit.DeleteXENOSRelatedByTableName("XENOS_STATIC") 'Delete existing log of missing static file in folder
            ClassAudit.AuditLog_Manual("EXC", "XENOS Import", "XENOS Import - No Static File Detected in Folder", "XENOS_STATIC")
            Exit Sub
        End If

        ' The equity file is loaded with file type EQT. It is parsed and bulk-copied before it is
        ' backed up and deleted, so an exception while loading leaves the source file in place for
        ' the next run.
        If File.Exists(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.EQ_1")) Then
            Dim m_dt = RiskkUtility.CreateEmptyDataTableByTableName("TmpSecuritySdf")
            ParseFile(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.EQ_1"), m_dt, "EQT")
            BcpIntoTmpSecuritySdfTable(m_dt, m_bCleanTableBeforeInsert, "EQT")

            Dim m_sFullSourceFileName As String = Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.EQ_1")
            ' The backup name gets a minute-level timestamp. Two runs in the same minute produce
            ' the same name, which is why an existing backup is deleted before the copy.
            Dim m_sFullDestFileName As String = Path.Combine(m_strBackupPath, "EAGLE.SECURITY.EQ_1") & "_" & Date.Now.ToString("yyyyMMddHHmm")
            If File.Exists(m_sFullDestFileName) Then
                ' Clearing attributes such as read-only lets File.Delete succeed on the older
                ' copy.
                File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
                File.Delete(m_sFullDestFileName)
            End If
            File.Copy(m_sFullSourceFileName, m_sFullDestFileName)
            File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
            ' The source is made normal as well so the delete that removes it from the upload
            ' folder does not fail on a read-only file.
            File.SetAttributes(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.EQ_1"), FileAttributes.Normal)
            File.Delete(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.EQ_1"))
        End If

        ' Same sequence for the FI file. Its rows carry FileType FI, so its clean-up touches only
        ' FI staging rows.
        If File.Exists(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FI_1")) Then
            Dim m_dt = RiskkUtility.CreateEmptyDataTableByTableName("TmpSecuritySdf")
            ParseFile(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FI_1"), m_dt, "FI")
            BcpIntoTmpSecuritySdfTable(m_dt, m_bCleanTableBeforeInsert, "FI")

            Dim m_sFullSourceFileName As String = Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FI_1")
            Dim m_sFullDestFileName As String = Path.Combine(m_strBackupPath, "EAGLE.SECURITY.FI_1") & "_" & Date.Now.ToString("yyyyMMddHHmm")
            If File.Exists(m_sFullDestFileName) Then
                File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
                File.Delete(m_sFullDestFileName)
            End If
            File.Copy(m_sFullSourceFileName, m_sFullDestFileName)
            File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
            File.SetAttributes(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FI_1"), FileAttributes.Normal)
            File.Delete(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FI_1"))
        End If

        ' Same sequence for the FT file, tagged FT.
        If File.Exists(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FT_1")) Then
            Dim m_dt = RiskkUtility.CreateEmptyDataTableByTableName("TmpSecuritySdf")
            ParseFile(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FT_1"), m_dt, "FT")
            BcpIntoTmpSecuritySdfTable(m_dt, m_bCleanTableBeforeInsert, "FT")

            Dim m_sFullSourceFileName As String = Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FT_1")
            Dim m_sFullDestFileName As String = Path.Combine(m_strBackupPath, "EAGLE.SECURITY.FT_1") & "_" & Date.Now.ToString("yyyyMMddHHmm")
            If File.Exists(m_sFullDestFileName) Then
                File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
                File.Delete(m_sFullDestFileName)
            End If
            File.Copy(m_sFullSourceFileName, m_sFullDestFileName)
            File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
            File.SetAttributes(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FT_1"), FileAttributes.Normal)
            File.Delete(Path.Combine(m_strStaticFilePath, "EAGLE.SECURITY.FT_1"))
        End If

        ' The industry file goes to a separate staging table through the general bulk loader. Its
        ' parse type SECIND does not stamp a FileType column.
        Dim m_sStaticFileName As String = "EAGLE.SECURITY_INDUSTRY.EQ_1"
        If File.Exists(Path.Combine(m_strStaticFilePath, m_sStaticFileName)) Then
            Dim m_dt = RiskkUtility.CreateEmptyDataTableByTableName("TmpSecurityIndustrySdf")
            ParseFile(Path.Combine(m_strStaticFilePath, m_sStaticFileName), m_dt, "SECIND")
            RiskkUtility.BcpIntoDBTable(m_dt, "TmpSecurityIndustrySdf", m_bCleanTableBeforeInsert, False)

            Dim m_sFullSourceFileName As String = Path.Combine(m_strStaticFilePath, m_sStaticFileName)
            Dim m_sFullDestFileName As String = Path.Combine(m_strBackupPath, m_sStaticFileName) & "_" & Date.Now.ToString("yyyyMMddHHmm")
            If File.Exists(m_sFullDestFileName) Then
                File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
                File.Delete(m_sFullDestFileName)
            End If
            File.Copy(m_sFullSourceFileName, m_sFullDestFileName)
            File.SetAttributes(m_sFullDestFileName, FileAttributes.Normal)
            File.SetAttributes(Path.Combine(m_strStaticFilePath, m_sStaticFileName), FileAttributes.Normal)
            File.Delete(Path.Combine(m_strStaticFilePath, m_sStaticFileName))
        End If
    End Sub

    ''' <summary>
    ''' Reads "~"-delimited lines and maps file fields to table columns using two index lists chosen
    ''' by fileType. Table indexes in the skip list get DBNull and are stepped over, and file fields
    ''' missing from the include list are dropped. Example: with skip {0}, include {0,2} and line
    ''' "A~B~C", column 0 gets DBNull, column 1 gets "A", "B" is dropped and column 2 gets "C".
    ''' </summary>
    Private Shared Sub ParseFile(filepath As String, dt As DataTable, ByVal fileType As String)
        Using myReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(filepath)
            myReader.TextFieldType = FileIO.FieldType.Delimited
            myReader.SetDelimiters("~")
            Dim currentRow As String()
            Dim isHeaderFromIUWrongly As Boolean = False
            While Not myReader.EndOfData
                Try
                    ' A fresh row is built for each line and is added to dt only after every field
                    ' has been mapped.
                    Dim toAdd = dt.NewRow()
                    currentRow = myReader.ReadFields()

                    If isHeaderFromIUWrongly Then
                        isHeaderFromIUWrongly = False
                        Continue While
                    End If

                    Dim colIndex As Integer = 0
                    For currentColumn = 0 To currentRow.Length - 1
                        ' Skip indexes are consumed only before each file field. A skip index that
                        ' comes after the last mapped field is never visited and keeps the value
                        ' NewRow gave it.
                        While (columnToSkipInTable(fileType).Contains(colIndex))
                            toAdd(colIndex) = DBNull.Value
                            colIndex = colIndex + 1
                        End While

                        If colToIncludeInFile(fileType).Contains(currentColumn) Then
                            ' Date columns try four exact invariant formats in turn. Empty text
                            ' becomes DBNull, and anything else goes to Date.Parse under the
                            ' current culture, which throws on text it cannot read.
                            If dt.Columns(colIndex).DataType.Equals(GetType(DateTime)) Then
                                Dim outDate As DateTime
                                If Date.TryParseExact(currentRow(currentColumn), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, outDate) Then
                                    toAdd(colIndex) = outDate
                                ElseIf Date.TryParseExact(currentRow(currentColumn), "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, outDate) Then
                                    toAdd(colIndex) = outDate
                                ElseIf Date.TryParseExact(currentRow(currentColumn), "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, outDate) Then
                                    toAdd(colIndex) = outDate
                                ElseIf Date.TryParseExact(currentRow(currentColumn), "yyyyMMdd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, outDate) Then
                                    toAdd(colIndex) = outDate
                                ElseIf String.IsNullOrEmpty(currentRow(currentColumn)) Then
                                    toAdd(colIndex) = DBNull.Value
                                Else
                                    toAdd(colIndex) = Date.Parse(currentRow(currentColumn))
                                End If
                            ElseIf dt.Columns(colIndex).DataType.Equals(GetType(Decimal)) _
                             OrElse dt.Columns(colIndex).DataType.Equals(GetType(Long)) _
                             OrElse dt.Columns(colIndex).DataType.Equals(GetType(Integer)) _
                             OrElse dt.Columns(colIndex).DataType.Equals(GetType(Int32)) _
                             OrElse dt.Columns(colIndex).DataType.Equals(GetType(Double)) Then
                                ' Numeric columns receive the raw text, and the DataTable converts
                                ' it to the column type on assignment. Empty text cannot be
                                ' converted, so it is stored as DBNull instead.
                                If String.IsNullOrEmpty(currentRow(currentColumn)) Then
                                    toAdd(colIndex) = DBNull.Value
                                Else
                                    toAdd(colIndex) = currentRow(currentColumn)
                                End If
                            Else
                                toAdd(colIndex) = currentRow(currentColumn)
                            End If
                            ' colIndex advances only for included fields, which keeps table
                            ' columns aligned after fields are dropped.
                            colIndex += 1
                        End If
                    Next

                    ' Stamping FileType on the three security file types lets
                    ' BcpIntoTmpSecuritySdfTable delete only the rows of the same type. The
                    ' staging table must have a FileType column for these types.
                    If fileType.Equals("EQT") OrElse fileType.Equals("FI") OrElse fileType.Equals("FT") Then
                        toAdd("FileType") = fileType
                    End If

                    dt.Rows.Add(toAdd)
                Catch ex As Exception
                    ' The rethrow stops the whole file at the first bad line. The exception
                    ' reaches ImportSecuritiesStaticFile before the file is backed up, so the file
                    ' stays in the upload folder.
                    Throw 'Extend here for error handling id needed.
                End Try
            End While
        End Using
    End Sub

    ''' <summary>
    ''' Opens its own connection, optionally clears staging rows of this FileType, then bulk-copies
    ''' the table.
    ''' </summary>
    Private Shared Sub BcpIntoTmpSecuritySdfTable(ByVal tbData As DataTable, ByVal CleanTableBeforeInsert As Boolean, ByVal fileType As String)
        Using Conn As SqlConnection = RiskkCommon.GetConnection()
            Conn.Open()
            If CleanTableBeforeInsert Then
                Dim Command As SqlCommand = New SqlCommand("DELETE FROM dbo.[TmpSecuritySdf] WHERE FileType = @FileType;", Conn)
                Command.Parameters.AddWithValue("@FileType", fileType)
                Command.ExecuteNonQuery()
            End If

            ' Columns are mapped by identical name, so every DataTable column must exist under
            ' that name in TmpSecuritySdf. Rows are sent in batches of 5000; for example, 12000
            ' rows go as batches of 5000, 5000 and 2000.
            Dim BulkCopy As SqlBulkCopy = New SqlBulkCopy(Conn)
            BulkCopy.BatchSize = 5000
            BulkCopy.DestinationTableName = "TmpSecuritySdf"
            For Each colName As DataColumn In tbData.Columns
                BulkCopy.ColumnMappings.Add(colName.ColumnName, colName.ColumnName)
            Next
            BulkCopy.WriteToServer(tbData)
            BulkCopy.Close()
            ' Empties the caller's table once the rows are on the server.
            tbData.Clear()
        End Using
    End Sub

    Public Shared Sub LoopXenosDirToImport(ByVal v_iCycle As Integer)
        ' The early exit needs both an empty folder and no WCF security context, since And
        ' evaluates both sides. Under a secured service call the audit entry is skipped and
        ' processing continues with an empty folder.
        If My.Computer.FileSystem.GetFiles(RiskkUtility.GetSetting(g_CompanyID, "XenosPath")).Count = 0 _
        And IsNothing(ServiceModel.ServiceSecurityContext.Current) Then 'Check Xenos Feed Files
            Dim m_taAudit As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
            m_taAudit.Connection = RiskkCommon.GetConnection
            ' Removes the earlier XENOS_FILE missing-file audit entry so repeated empty runs keep
            ' a single entry.
            m_taAudit.DeleteXENOSRelatedByTableName("XENOS_FILE") 'Delete existing log of missing static file in folder
            ClassAudit.AuditLog_Manual("EXC", "XENOS Import", "XENOS Import - No Feed File Detected in Folder", "XENOS_FILE")
            Exit Sub
        End If
        Dim m_oBizDate, m_oMessage, m_oFamStatus, m_oBpamStatus As Object
        ' One run-number value is obtained here and shared by every import in this pass.
        Dim m_sRefNoCollection = RiskkUtility.RiskkRunNo(g_CompanyID, "SEC")
        Dim m_taTrnFile As New Global.RiskkSvc.DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
        m_taTrnFile.Connection = RiskkCommon.GetConnection
        ' Every transaction import adds its rows to this one table. Nothing goes through
        ' m_taTrnFile until all files are processed and validated at the end.
        Dim m_dtTrnFile As New DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        ' Filled by ImportXenosPriceFAM with the dates it has seen. This list drives the history
        ' delete and archive loops below.
        Dim m_sProcessDate As New ArrayList

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(RiskkUtility.GetSetting(g_CompanyID, "XenosPath"))
            Dim foundFileInfo As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(foundFile)
            ' Select Case True takes the first Case whose setting fragment appears in the file
            ' name. A name that matches two fragments is handled by the earlier Case, so the order
            ' matters. A failed import leaves its file in the folder for the next run. Paths are
            ' joined with "&", so the folder settings must end with a separator.
            Select Case True
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosTrade1"))
                    If ImportXenosTransaction(foundFileInfo.Name, "XenosTrade1", m_sRefNoCollection, m_dtTrnFile, v_iCycle) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                ' Exchange-rate files are left untouched here and are picked up by the second
                ' loop.
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosExchangeRateFile"))
                    'Exchange rate files are imported after all other files
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosPriceCore"))
                    If ImportXenosPriceCore(foundFileInfo.Name) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosPriceFAM"))
                    If ImportXenosPriceFAM(foundFileInfo.Name, m_sProcessDate) Then
                        ' FAM price files are copied to the recon folder first, then moved to the
                        ' archive.
                        My.Computer.FileSystem.CopyFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosReconFilePath") & foundFileInfo.Name, True)
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosMCAPymt"))
                    If ImportXenosMCAPymt(foundFileInfo.Name, "XenosMCAPymt", m_sRefNoCollection, m_dtTrnFile, v_iCycle) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosCashInOut"))
                    If ImportXenosCashInOut(foundFileInfo.Name, "XenosCashInOut", m_sRefNoCollection, m_dtTrnFile) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosFX"))
                    If ImportXenosFx(foundFileInfo.Name, "XenosFX", m_sRefNoCollection, m_dtTrnFile) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosCashPosition"))
                    ' Cash position files go to the recon folder rather than the archive.
                    If ImportXenosNcmMovement(foundFileInfo.Name) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosReconFilePath") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosVCA"))
                    If ImportXenosVCA(foundFileInfo.Name, "XenosVCA", m_sRefNoCollection, m_dtTrnFile, v_iCycle) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosRightsExercise"))
                    If ImportXenosRightsExercise(foundFileInfo.Name, "XenosRightsExercise", m_sRefNoCollection, m_dtTrnFile) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosCashMaturity"))
                    ' Cash maturity and projection files are moved to their own folders without
                    ' being imported.
                    My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosCashMaturityPath") & foundFileInfo.Name, True)
                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosCashProjection"))
                    My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosCashProjectionPath") & foundFileInfo.Name, True)

                Case foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosSubscriptionRedemption"))
                    If ImportXenosSubscriptionRedemption(foundFileInfo.Name, "XenosSubscriptionRedemption", m_sRefNoCollection, m_dtTrnFile, v_iCycle) Then
                        My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                    End If
                Case Else
                    ' Files matching no fragment are archived without being imported.
                    My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
            End Select
        Next

        ' The folder is listed again. After the first pass it holds only exchange-rate files and
        ' files whose import failed, so the exchange-rate import runs after the other transactions
        ' are already in m_dtTrnFile.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(RiskkUtility.GetSetting(g_CompanyID, "XenosPath"))
            Dim foundFileInfo As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(foundFile)

            If foundFileInfo.Name.Contains(RiskkUtility.GetSetting(g_CompanyID, "XenosExchangeRateFile")) Then
                If ImportXenosTransactionExchangeRate(foundFileInfo.Name, m_sRefNoCollection, m_dtTrnFile, v_iCycle) Then
                    My.Computer.FileSystem.MoveFile(RiskkUtility.GetSetting(g_CompanyID, "XenosPath") & foundFileInfo.Name, RiskkUtility.GetSetting(g_CompanyID, "XenosPathArchived") & foundFileInfo.Name, True)
                End If
            End If
        Next

        Dim rateRefAdapter As New dsSDFRateRefTableAdapters.TmpNorrotorXenosFAMTableAdapter
        rateRefAdapter.Connection = RiskkCommon.GetConnection
        ' History for every processed date is deleted before any archiving, so a date imported
        ' again is replaced rather than duplicated.
        For Each historydate As Object In m_sProcessDate
            Dim datefromfile As Date
            ' A value not in yyyyMMdd form leaves datefromfile at the Date default, because the
            ' TryParseExact result is not checked.
            Date.TryParseExact(historydate, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, datefromfile)
            rateRefAdapter.DeleteByHistoryDate(datefromfile)
        Next

        For Each historydate As Object In m_sProcessDate
            Dim datefromfile As Date
            Date.TryParseExact(historydate, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, datefromfile)
            rateRefAdapter.ArchTmpNorrotorXenosFAM(datefromfile, historydate)
        Next
        ' The temporary FAM table is emptied only after all dates have been archived from it.
        rateRefAdapter.DeleteALL()

        ' The FAM and BPAM updates run when m_oBizDate equals the back-office business date or the
        ' XenosPriceOverwrite setting converts to True. Or evaluates both sides, and CBool throws
        ' on setting text it cannot convert.
        If m_oBizDate = RiskkUtility.GetBoBizDate(0, 1) Or CBool(RiskkUtility.GetSetting(g_CompanyID, "XenosPriceOverwrite")) Then
            ClassSODEOD.UpdateFrmTmpNorrotorXenosFAM(m_oMessage, m_oFamStatus)
            ClassSODEOD.UpdFrmBPAMERS(m_oMessage, m_oBpamStatus)
        End If

        ' Validation runs over the full collected table, and a single Update then writes all rows
        ' the imports added.
        ValidateXenosImportData(m_dtTrnFile, False)
        m_taTrnFile.Update(m_dtTrnFile)
    End Sub

End Class
End Namespace
