' Runs end-of-day database procedures through typed table adapters and loads dated CSV files into
' staging tables. Each import method follows the same path: it finds a folder from a settings
' table, picks the file for the business date, reads every record after the header into a
' DataTable, bulk-loads that table with BcpIntoDBTable, and then runs the procedure that applies
' the staged rows. ImportTmpBPAMERP ends by calling InsFrmBPAMERP, and ImportTmpBPAMERS ends by
' calling UpdFrmBPAMERS. The update methods report through two ByRef message strings and a
' Boolean, while DORDAVIOTrnProcess adds up pass and fail counts over three batch procedures for
' one cycle.
Imports System.IO

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Runs three batch procedures in turn, each with the cycle, g_CompanyID and the primary
    ''' identity, and adds up their PassFlag results into the ByRef counters. There is no Try block,
    ''' so an exception from any GetData call reaches the caller and the later procedures do not
    ''' run. r_iPend is set to 0 in every branch.
    ''' </summary>
    Public Shared Function DORDAVIOTrnProcess(ByVal v_iCycle As Integer, ByRef r_iPend As Integer _
                                     , ByRef r_iDone As Integer, ByRef r_iFailed As Integer _
                                     , ByRef r_sMsg As String) As Boolean
        Dim b_Status As Boolean = False
        Dim dt_spFOAAATrnBatchProcessEQTAvg As New DsProGenBo.spFOAAATrnBatchProcessEQTAvgDataTable
        Dim ds_spFOAAATrnBatchProcessEQTAvg As New DataTable
        Dim ds_spFOAAATrnBatchProcess As New DataTable
        Dim ds_spFOAAATrnBatchProcessMJ As New DataTable
        Dim da_spFOAAATrnBatchProcessEQTAvg As _
          New DsProGenBoTableAdapters.spFOAAATrnBatchProcessEQTAvgTableAdapter
        Dim dt_spFOAAATrnBacthProcess As DsProGenBo.spFOAAATrnProcessDataTable
        Dim da_spFOAAATrnBacthProcess As _
          New DsProGenBoTableAdapters.spFOAAATrnProcessTableAdapter
        Dim dt_spFOAAATrnBatchProcessMJ As DsProGenBo.spFOAAATrnProcessMJDataTable
        Dim da_spFOAAATrnBatchProcessMJ As _
          New DsProGenBoTableAdapters.spFOAAATrnProcessMJTableAdapter

        da_spFOAAATrnBatchProcessEQTAvg.Connection = RiskkCommon.GetConnection
        da_spFOAAATrnBatchProcessEQTAvg.CommandTimeout = 1800
        r_sMsg = ""

        dt_spFOAAATrnBatchProcessEQTAvg = _
            da_spFOAAATrnBatchProcessEQTAvg.GetData(v_iCycle _
                                                    , g_CompanyID _
                                                    , RiskkUtility.GetPrimaryIdentity)

        ' The first procedure sets the counters rather than adding to them, so values passed in by
        ' the caller are replaced. For example, 5 rows with three PassFlag = 1 and two PassFlag =
        ' 0 give r_iDone = 3 and r_iFailed = 2. A row with any other PassFlag value is counted in
        ' neither. When no rows come back, all counters and the message start from zero.
        If dt_spFOAAATrnBatchProcessEQTAvg.Rows.Count > 0 Then
            r_iPend = 0
            r_iDone = dt_spFOAAATrnBatchProcessEQTAvg.Select("PassFlag = 1").Length
            r_iFailed = dt_spFOAAATrnBatchProcessEQTAvg.Select("PassFlag = 0").Length

            ' ToTable copies only the rows the filtered view shows, so just the failures are
            ' listed. Because every copied row has PassFlag = 0, the IIf takes ErrMsg each time,
            ' and each line reads "qTempTrnID - ErrMsg" followed by CRLF.
            dt_spFOAAATrnBatchProcessEQTAvg.DefaultView.RowFilter _
                                    = "PassFlag = 0"
            ds_spFOAAATrnBatchProcessEQTAvg = dt_spFOAAATrnBatchProcessEQTAvg.DefaultView.ToTable

            For i = 0 To ds_spFOAAATrnBatchProcessEQTAvg.Rows.Count - 1
                r_sMsg = r_sMsg _
               + (ds_spFOAAATrnBatchProcessEQTAvg(i)("qTempTrnID") + " - " _
               + IIf(ds_spFOAAATrnBatchProcessEQTAvg(i)("PassFlag") = 0 _
               , ds_spFOAAATrnBatchProcessEQTAvg(i)("ErrMsg") _
                        , ds_spFOAAATrnBatchProcessEQTAvg(i)("Msg")) _
                                                    + vbCrLf)
            Next
        Else
            r_iPend = 0
            r_iDone = 0
            r_iFailed = 0
            r_sMsg = ""
        End If

        dt_spFOAAATrnBacthProcess = New DsProGenBo.spFOAAATrnProcessDataTable
        ds_spFOAAATrnBatchProcess = New DataTable
        da_spFOAAATrnBacthProcess.Connection = RiskkCommon.GetConnection
        da_spFOAAATrnBacthProcess.CommandTimeout = 1800
        r_sMsg = ""
        dt_spFOAAATrnBacthProcess = da_spFOAAATrnBacthProcess.GetData(v_iCycle, g_CompanyID, RiskkUtility.GetPrimaryIdentity)

        ' The second and third procedures add to the totals left by the first. For example, 3 done
        ' and 2 failed followed by 4 passed and 1 failed give 7 done and 3 failed. An empty result
        ' leaves the counters as they were.
        If dt_spFOAAATrnBacthProcess.Rows.Count > 0 Then
            r_iPend = 0
            r_iDone = r_iDone + dt_spFOAAATrnBacthProcess.Select("PassFlag = 1").Length
            r_iFailed = r_iFailed + dt_spFOAAATrnBacthProcess.Select("PassFlag = 0").Length

            dt_spFOAAATrnBacthProcess.DefaultView.RowFilter _
                                    = "PassFlag = 0"
            ds_spFOAAATrnBatchProcess = dt_spFOAAATrnBacthProcess.DefaultView.ToTable

            For i = 0 To ds_spFOAAATrnBatchProcess.Rows.Count - 1
                r_sMsg = r_sMsg _
               + (ds_spFOAAATrnBatchProcess(i)("qTempTrnID") + " - " _
               + IIf(ds_spFOAAATrnBatchProcess(i)("PassFlag") = 0 _
               , ds_spFOAAATrnBatchProcess(i)("ErrMsg") _
                        , ds_spFOAAATrnBatchProcess(i)("Msg")) _
                                                    + vbCrLf)
            Next
        End If

        dt_spFOAAATrnBatchProcessMJ = New DsProGenBo.spFOAAATrnProcessMJDataTable
        ds_spFOAAATrnBatchProcessMJ = New DataTable
        da_spFOAAATrnBatchProcessMJ.Connection = RiskkCommon.GetConnection
        dt_spFOAAATrnBatchProcessMJ = da_spFOAAATrnBatchProcessMJ.GetData(v_iCycle, g_CompanyID, RiskkUtility.GetPrimaryIdentity)

        ' Same counting and failure listing as the procedures before it, using the MJ result
        ' table.
        If dt_spFOAAATrnBatchProcessMJ.Rows.Count > 0 Then
            r_iPend = 0
            r_iDone = r_iDone + dt_spFOAAATrnBatchProcessMJ.Select("PassFlag = 1").Length
            r_iFailed = r_iFailed + dt_spFOAAATrnBatchProcessMJ.Select("PassFlag = 0").Length

            dt_spFOAAATrnBatchProcessMJ.DefaultView.RowFilter _
                                    = "PassFlag = 0"
            ds_spFOAAATrnBatchProcessMJ = dt_spFOAAATrnBatchProcessMJ.DefaultView.ToTable

            For i = 0 To ds_spFOAAATrnBatchProcessMJ.Rows.Count - 1
                r_sMsg = r_sMsg _
               + (ds_spFOAAATrnBatchProcessMJ(i)("qTempTrnID") + " - " _
               + IIf(ds_spFOAAATrnBatchProcessMJ(i)("PassFlag") = 0 _
               , ds_spFOAAATrnBatchProcessMJ(i)("ErrMsg") _
                        , ds_spFOAAATrnBatchProcessMJ(i)("Msg")) _
                                                    + vbCrLf)
            Next
        End If


        ' True only means that all three calls finished. Failed rows do not change it, so callers
        ' must read r_iFailed and r_sMsg to find problems.
        b_Status = True

        Return b_Status

    End Function

    ''' <summary>
    ''' Runs one parameterless procedure and ignores the table it returns. On success, r_sMesg
    ''' becomes "Updated", r_sErrMesg is left as the caller passed it, and the result is True. On an
    ''' exception, both strings get the exception text and the result is False. The Core and FWD
    ''' variants below keep this same contract.
    ''' </summary>
    Public Shared Function UpdateFrmTmpNorrotorXenosFAM(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim b_Status As Boolean = False
        Try
            Dim ds_sp_UpdFrmTmpNorrotorXenosFAM = New dsSDFSODEODTableAdapters.sp_UpdFrmTmpNorrotorXenosFAMTableAdapter
            ds_sp_UpdFrmTmpNorrotorXenosFAM.Connection = RiskkCommon.GetConnection
            ds_sp_UpdFrmTmpNorrotorXenosFAM.GetData()

            r_sMesg = "Updated"

            b_Status = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = ex.Message
        End Try
        Return b_Status
    End Function

    ''' <summary>
    ''' Same contract as UpdateFrmTmpNorrotorXenosFAM, for the core procedure.
    ''' </summary>
    Public Shared Function UpdateFrmTmpNorrotorXenosCore(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim b_Status As Boolean = False
        Try
            Dim ds_sp_UpdFrmTmpNorrotorXenosCore = New dsSDFSODEODTableAdapters.sp_UpdFrmTmpNorrotorXenosCoreTableAdapter
            ds_sp_UpdFrmTmpNorrotorXenosCore.Connection = RiskkCommon.GetConnection
            ds_sp_UpdFrmTmpNorrotorXenosCore.GetData()

            r_sMesg = "Updated"

            b_Status = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = ex.Message
        End Try
        Return b_Status
    End Function

    ''' <summary>
    ''' Same contract as UpdateFrmTmpNorrotorXenosFAM, for the forward procedure.
    ''' </summary>
    Public Shared Function UpdateFrmTmpNorrotorXenosFAM_FWD(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim b_Status As Boolean = False
        Try
            Dim ds_sp_UpdFrmTmpNorrotorXenosFAM_FWD = New dsSDFSODEODTableAdapters.sp_UpdFrmTmpNorrotorXenosFAM_FWDTableAdapter
            ds_sp_UpdFrmTmpNorrotorXenosFAM_FWD.Connection = RiskkCommon.GetConnection
            ds_sp_UpdFrmTmpNorrotorXenosFAM_FWD.GetData()

            r_sMesg = "Updated"

            b_Status = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = ex.Message
        End Try
        Return b_Status
    End Function

    ''' <summary>
    ''' Four procedures run in a fixed order. Missing stock exchanges are inserted from the staging
    ''' table first, then equity, bond and DORDAVIO security data are updated with the "ALL" argument. An
    ''' exception in any step skips the steps after it, and nothing here undoes the steps already
    ''' run.
    ''' </summary>
    Public Shared Function UpdFrmTmpSecSdf(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim b_Status As Boolean = False
        Try
            Dim ds_sp_InsMissingStkExchfrmTmpSecSdf = New dsSDFSODEODTableAdapters.sp_InsMissingStkExchfrmTmpSecSdfTableAdapter
            ds_sp_InsMissingStkExchfrmTmpSecSdf.Connection = RiskkCommon.GetConnection
            ds_sp_InsMissingStkExchfrmTmpSecSdf.GetData()

            Dim ds_sp_UpdaaEqtSecPdffrmTmpSecPdf = New dsSDFSODEODTableAdapters.sp_UpdaaEqtSecPdffrmTmpSecPdfTableAdapter
            ds_sp_UpdaaEqtSecPdffrmTmpSecPdf.Connection = RiskkCommon.GetConnection
            ds_sp_UpdaaEqtSecPdffrmTmpSecPdf.GetData("ALL")

            Dim ds_sp_UpdaaBndSecPdffromTmpSecSdf = New dsSDFSODEODTableAdapters.sp_UpdaaBndSecPdffromTmpSecSdfTableAdapter
            ds_sp_UpdaaBndSecPdffromTmpSecSdf.Connection = RiskkCommon.GetConnection
            ds_sp_UpdaaBndSecPdffromTmpSecSdf.GetData("ALL")

            Dim ds_sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf = New dsSDFSODEODTableAdapters.sp_UpdaaDORDAVIOSecSdffrmTmpSecSdfTableAdapter
            ds_sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf.Connection = RiskkCommon.GetConnection
            ds_sp_UpdaaDORDAVIOSecSdffrmTmpSecSdf.GetData("ALL")

            ' The message is set only after all four procedures succeed. On failure, both strings
            ' hold only the exception text, which does not name the step that failed.
            r_sMesg = "Updated and Uploaded"

            b_Status = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = ex.Message
        End Try
        Return b_Status
    End Function

    ''' <summary>
    ''' Missing sectors are inserted from BPAMERS before the bond and DORDAVIO security updates. An
    ''' exception in any step skips the steps after it.
    ''' </summary>
    Public Shared Function UpdFrmBPAMERS(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim b_Status As Boolean = False
        Try
            Dim ds_sp_InsMissingSectorsfrmBPAMERS = New dsSDFSODEODTableAdapters.sp_InsMissingSectorsfrmBPAMERSTableAdapter
            ds_sp_InsMissingSectorsfrmBPAMERS.Connection = RiskkCommon.GetConnection
            ds_sp_InsMissingSectorsfrmBPAMERS.GetData()

            Dim ds_sp_UpdaaBndSecPdffrmBPAMERS = New dsSDFSODEODTableAdapters.sp_UpdaaBndSecPdffrmBPAMERSTableAdapter
            ds_sp_UpdaaBndSecPdffrmBPAMERS.Connection = RiskkCommon.GetConnection
            ds_sp_UpdaaBndSecPdffrmBPAMERS.GetData("ALL")

            Dim ds_sp_UpdaaDORDAVIOSecSdffrmBPAMERS = New dsSDFSODEODTableAdapters.sp_UpdaaDORDAVIOSecSdffrmBPAMERSTableAdapter
            ds_sp_UpdaaDORDAVIOSecSdffrmBPAMERS.Connection = RiskkCommon.GetConnection
            ds_sp_UpdaaDORDAVIOSecSdffrmBPAMERS.GetData("ALL")

            ' The two updates run only after the sector insert has finished. Both update calls
            ' pass "ALL", just as the security updates in UpdFrmTmpSecSdf do.
            r_sMesg = "Updated and Uploaded"

            b_Status = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = ex.Message
        End Try
        Return b_Status
    End Function

    ''' <summary>
    ''' Runs the procedure that inserts prices from the staged BPAMERP rows. ImportTmpBPAMERP calls
    ''' it right after the bulk load. Success sets "Uploaded" and returns True; an exception puts
    ''' its text in both strings and returns False.
    ''' </summary>
    Public Shared Function InsFrmBPAMERP(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim b_Status As Boolean = False
        Try
            Dim ds_sp_InsPricefrmBPAMERP = New dsSDFSODEODTableAdapters.sp_InsPricefrmBPAMERPTableAdapter
            ds_sp_InsPricefrmBPAMERP.Connection = RiskkCommon.GetConnection
            ds_sp_InsPricefrmBPAMERP.GetData()

            r_sMesg = "Uploaded"

            b_Status = True
        Catch ex As Exception
            r_sErrMesg = ex.Message
            r_sMesg = ex.Message
        End Try
        Return b_Status
    End Function

    ''' <summary>
    ''' Reads the BPAMERP row from the price upload settings, finds the file for the business date,
    ''' converts it to a pipe-delimited working copy, loads it into TmpBPAMERP and then runs
    ''' InsFrmBPAMERP. A missing setting or file returns False, and an inactive setting returns True
    ''' without reading any file. Errors in the settings lookup happen before the Try block and
    ''' reach the caller.
    ''' </summary>
    Public Shared Function ImportTmpBPAMERP(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim v_dtBoBizDate As Date = RiskkUtility.GetBoBizDate(0, 0)
        Dim v_FileName, v_sFromProcessedFilePath, v_sToProcessedFilePath, v_sWorkingFileName As String
        Dim v_bImportSuccess As Boolean = False

        Dim ds_aaDORDAVIOPriceUploadSdf = New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim da_aaDORDAVIOPriceUploadSdf As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        da_aaDORDAVIOPriceUploadSdf.Connection = RiskkCommon.GetConnection
        ds_aaDORDAVIOPriceUploadSdf = da_aaDORDAVIOPriceUploadSdf.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria("BPAMERP", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        If ds_aaDORDAVIOPriceUploadSdf Is Nothing OrElse ds_aaDORDAVIOPriceUploadSdf.Rows.Count = 0 Then
            ' v_FileName is still Nothing here, and VB's & turns Nothing into an empty string, so
            ' the message ends with the fixed text.
            r_sMesg = "BPAMERP Not Setup In Price Upload Settings." & v_FileName
            Return v_bImportSuccess
        ElseIf ds_aaDORDAVIOPriceUploadSdf(0).Inactive = 1 Then
            r_sMesg = "BPAMERP Process Skipped as per Price Upload Settings." & v_FileName
            v_bImportSuccess = True
            Return v_bImportSuccess
        End If
        Dim v_sFileFromFolderPath As String = ds_aaDORDAVIOPriceUploadSdf(0).Path


        ' "empty" marks that no file was found. The check further down compares against this exact
        ' text.
        v_FileName = "empty"

        ' Both candidates use the business date as eight digits, yyyyMMdd. The file directly in
        ' the configured folder is tried before the copy under Prices, so when both exist the
        ' folder copy wins.
        v_sFromProcessedFilePath = v_sFileFromFolderPath & "\BPAMERP" & Format(v_dtBoBizDate, "yyyyMMdd") & ".csv"
        v_sToProcessedFilePath = v_sFileFromFolderPath & "\Prices\BPAMERP" & Format(v_dtBoBizDate, "yyyyMMdd") & ".csv"
        v_sWorkingFileName = v_sFileFromFolderPath & "\Prices\BPAMERPworking.csv"


        If System.IO.File.Exists(v_sFromProcessedFilePath) Then
            v_FileName = v_sFromProcessedFilePath
        ElseIf System.IO.File.Exists(v_sToProcessedFilePath) Then
            v_FileName = v_sToProcessedFilePath
        End If

        r_sMesg = ""


        If v_FileName = "empty" Then
            r_sMesg = "BPAMERP File does not exist. "
            Return v_bImportSuccess
        End If

        Try

            ' The parser below reads the working file with "|" as its delimiter, so the delimiter
            ' passed here and the one given to SetDelimiters must stay the same. The working file
            ' has a fixed name, so each run overwrites the file left by the run before it.
            ConvertExcelFileDelimiter(v_FileName, v_sWorkingFileName, "|")

            ' Fields go into columns by position, so the file's column order must match the
            ' table's. A record with more fields than the table has columns makes the DataRow
            ' indexer throw, which the Catch reports as a data error. Fewer fields leave the
            ' remaining columns unset.
            Dim dt As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpBPAMERP")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser _
                    (v_sWorkingFileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters("|")
                Dim currentRow As String()
                Dim isFirst As Boolean = True

                While Not MyReader.EndOfData
                    currentRow = MyReader.ReadFields()
                    ' The first record is treated as a header and never loaded.
                    If isFirst Then
                        isFirst = False
                    Else
                        Dim curRow As DataRow = dt.NewRow()
                        For i As Integer = 0 To currentRow.Length - 1
                            curRow(i) = currentRow(i)
                        Next
                        dt.Rows.Add(curRow)
                    End If
                End While

            End Using

            RiskkUtility.BcpIntoDBTable(dt, "TmpBPAMERP", True, False)


            Dim v_sMesgx As String = ""
            Dim v_sErrMesgx As String = ""

            ' The insert's Boolean and messages stay in local variables. The import therefore
            ' reports "Uploaded" and True even when the price insert fails.
            InsFrmBPAMERP(v_sMesgx, v_sErrMesgx)
            r_sMesg = v_FileName & " Uploaded"

            v_bImportSuccess = True

        Catch ex As Exception
            ' The exception is logged locally before the messages are filled in, and the user
            ' message names the chosen file.
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportTmpBPAMERP - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_FileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."

        End Try
        Return v_bImportSuccess
    End Function

    ''' <summary>
    ''' Works like ImportTmpBPAMERP, with three differences: it clears TmpBPAMERS first, it reads
    ''' the comma-delimited file directly without a working copy, and the fallback location is the
    ''' Info subfolder. It then runs UpdFrmBPAMERS.
    ''' </summary>
    Public Shared Function ImportTmpBPAMERS(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim v_dtBoBizDate As Date = RiskkUtility.GetBoBizDate(0, 0)
        Dim v_FileName, v_sFromProcessedFilePath, v_sToProcessedFilePath As String
        Dim v_bImportSuccess As Boolean = False

        Dim ds_aaDORDAVIOPriceUploadSdf = New dsSDFSODEOD.aaDORDAVIOPriceUploadSdfDataTable
        Dim da_aaDORDAVIOPriceUploadSdf As New dsSDFSODEODTableAdapters.aaDORDAVIOPriceUploadSdfTableAdapter
        da_aaDORDAVIOPriceUploadSdf.Connection = RiskkCommon.GetConnection
        ' The clear runs before the settings and file checks. So a missing setting, an inactive
        ' setting or a missing file still leaves TmpBPAMERS empty.
        RiskkUtility.ClearDBTable("TmpBPAMERS", True, False)
        ds_aaDORDAVIOPriceUploadSdf = da_aaDORDAVIOPriceUploadSdf.GetaaDORDAVIOPriceUploadSdfSelectByCommonCriteria("BPAMERS", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        If ds_aaDORDAVIOPriceUploadSdf Is Nothing OrElse ds_aaDORDAVIOPriceUploadSdf.Rows.Count = 0 Then
            r_sMesg = "BPAMERS Not Setup In Price Upload Settings." & v_FileName
            Return v_bImportSuccess
        ElseIf ds_aaDORDAVIOPriceUploadSdf(0).Inactive = 1 Then
            r_sMesg = "BPAMERS Process Skipped as per Price Upload Settings." & v_FileName
            v_bImportSuccess = True
            Return v_bImportSuccess
        End If

        Dim v_sFileFromFolderPath As String = ds_aaDORDAVIOPriceUploadSdf(0).Path

        v_FileName = "empty"

        v_sFromProcessedFilePath = v_sFileFromFolderPath & "\BPAMERS" & Format(v_dtBoBizDate, "yyyyMMdd") & ".csv"
        v_sToProcessedFilePath = v_sFileFromFolderPath & "\Info\BPAMERS" & Format(v_dtBoBizDate, "yyyyMMdd") & ".csv"

        r_sMesg = ""

        ' The file in the configured folder wins over the copy under Info when both exist.
        If System.IO.File.Exists(v_sFromProcessedFilePath) Then
            v_FileName = v_sFromProcessedFilePath
        ElseIf System.IO.File.Exists(v_sToProcessedFilePath) Then
            v_FileName = v_sToProcessedFilePath
        End If

        If v_FileName = "empty" Then
            r_sMesg = "BPAMERS File does not exist. "
            Return v_bImportSuccess
        End If

        Try
            Dim dt As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpBPAMERS")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser _
                    (v_FileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim currentRow As String()
                Dim isFirst As Boolean = True

                While Not MyReader.EndOfData
                    currentRow = MyReader.ReadFields()
                    If isFirst Then
                        isFirst = False
                    Else
                        Dim curRow As DataRow = dt.NewRow()
                        For i As Integer = 0 To currentRow.Length - 1
                            curRow(i) = currentRow(i)
                        Next
                        dt.Rows.Add(curRow)
                    End If
                End While

            End Using

            RiskkUtility.BcpIntoDBTable(dt, "TmpBPAMERS", True, False)
            Dim v_sMesgx As String = ""
            Dim v_sErrMesgx As String = ""

            ' As with the price import, the result of UpdFrmBPAMERS is not checked, so its failure
            ' does not change this method's result.
            UpdFrmBPAMERS(v_sMesgx, v_sErrMesgx)
            r_sMesg = v_FileName & " Uploaded"

            v_bImportSuccess = True

        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportTmpBPAMERS - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_FileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try


        Return v_bImportSuccess
    End Function

    ''' <summary>
    ''' Loads TmpBPAMERS for a business date chosen by the caller and then updates rating stages for
    ''' that date. The folder comes from the first row of the ECL_BPAMERS setting. If no such row
    ''' exists, indexing it throws outside the Try block and the exception reaches the caller.
    ''' </summary>
    Public Shared Function ImportTmpBPAMERS_Staging(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim v_FileName, v_sToProcessedFilePath As String
        Dim v_bImportSuccess As Boolean = False


        Dim daSetting As New dsClSettingTableAdapters._SettingTableAdapter
        daSetting.Connection = RiskkCommon.GetConnection
        Dim dtSetting As New dsClSetting._SettingDataTable
        Dim v_FileFromFolderPath As String = daSetting.GetDataBySettingName("ECL_BPAMERS")(0).S_Value

        ' The staging table is emptied before the file check, so a missing file leaves it empty.
        ' Only one location is searched, with no subfolder fallback.
        RiskkUtility.ClearDBTable("TmpBPAMERS", True, False)

        v_FileName = "empty"

        v_sToProcessedFilePath = v_FileFromFolderPath & "\BPAMERS" & Format(v_dtBoBizDate, "yyyyMMdd") & ".csv"

        r_sMesg = ""

        If System.IO.File.Exists(v_sToProcessedFilePath) Then
            v_FileName = v_sToProcessedFilePath
        End If

        If v_FileName = "empty" Then
            r_sMesg = "BPAMERS File does not exist. "
            Return v_bImportSuccess
        End If

        Try
            Dim dt As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("TmpBPAMERS")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser _
                    (v_FileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim currentRow As String()
                Dim isFirst As Boolean = True

                While Not MyReader.EndOfData
                    currentRow = MyReader.ReadFields()
                    If isFirst Then
                        isFirst = False
                    Else
                        Dim curRow As DataRow = dt.NewRow()
                        For i As Integer = 0 To currentRow.Length - 1
                            curRow(i) = currentRow(i)
                        Next
                        dt.Rows.Add(curRow)
                    End If
                End While

            End Using

            RiskkUtility.BcpIntoDBTable(dt, "TmpBPAMERS", True, False)

            Dim ds_SP_UpdFromBPAMERS_RatingStage As New DsProGenBoTableAdapters.sp_UpdateRatingStageFrmBPAMStaticTableAdapter
            ds_SP_UpdFromBPAMERS_RatingStage.Connection = RiskkCommon.GetConnection
            ' The rating stage update gets the same business date used to pick the file, so the
            ' staged rows and the update refer to the same day.
            ds_SP_UpdFromBPAMERS_RatingStage.UpdateData(v_dtBoBizDate, RiskkUtility.GetPrimaryIdentity)

            r_sMesg = v_FileName & " Uploaded"

            v_bImportSuccess = True

        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportTmpBPAMERS_Staging - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_FileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return v_bImportSuccess
    End Function

    ''' <summary>
    ''' Loads aaBNDStagePdf from the file named by the ECL_Staging_Policy setting and then runs the
    ''' stage history update for the given date. The setting holds the path without its extension,
    ''' and ".csv" is added to it. The date is not part of the file name, so the same file is read
    ''' for every date.
    ''' </summary>
    Public Shared Function ImportECL_StagingPolicy(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim v_FileName, v_sToProcessedFilePath As String
        Dim v_bImportSuccess As Boolean = False


        Dim daSetting As New dsClSettingTableAdapters._SettingTableAdapter
        daSetting.Connection = RiskkCommon.GetConnection
        Dim dtSetting As New dsClSetting._SettingDataTable
        Dim v_FileFromFolderPath As String = daSetting.GetDataBySettingName("ECL_Staging_Policy")(0).S_Value

        ' The target table is cleared before the file check, so a missing file leaves
        ' aaBNDStagePdf empty and the update procedure is not run.
        RiskkUtility.ClearDBTable("aaBNDStagePdf", True, False)

        v_FileName = "empty"

        v_sToProcessedFilePath = v_FileFromFolderPath & ".csv"

        r_sMesg = ""

        If System.IO.File.Exists(v_sToProcessedFilePath) Then
            v_FileName = v_sToProcessedFilePath
        End If

        If v_FileName = "empty" Then
            ' The message includes the full path that was tried, which helps check the setting's
            ' value.
            r_sMesg = v_sToProcessedFilePath & " File does not exist. "
            Return v_bImportSuccess
        End If

        Try
            Dim dt As DataTable = RiskkUtility.CreateEmptyDataTableByTableName("aaBNDStagePdf")
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser _
                    (v_FileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim currentRow As String()
                Dim isFirst As Boolean = True

                While Not MyReader.EndOfData
                    currentRow = MyReader.ReadFields()
                    If isFirst Then
                        isFirst = False
                    Else
                        Dim curRow As DataRow = dt.NewRow()
                        For i As Integer = 0 To currentRow.Length - 1
                            curRow(i) = currentRow(i)
                        Next
                        dt.Rows.Add(curRow)
                    End If
                End While

            End Using

            RiskkUtility.BcpIntoDBTable(dt, "aaBNDStagePdf", True, False)

            Dim ds_SP_UpdFromBndStagePdf As New DsProGenBoTableAdapters.sp_UpdateBNDStagePdfHstTableAdapter
            ds_SP_UpdFromBndStagePdf.Connection = RiskkCommon.GetConnection
            ' This runs only after the bulk load succeeds. Any exception from the load or from
            ' this call is logged and returned as the data-error message.
            ds_SP_UpdFromBndStagePdf.GetData(v_dtBoBizDate, RiskkUtility.GetPrimaryIdentity)


            r_sMesg = v_FileName & " Uploaded"

            v_bImportSuccess = True

        Catch ex As Exception
            ClassSystem.WriteExceptionLogToLocalDB(ex, "ImportECL_StagingPolicy - ")
            r_sErrMesg = ex.Message
            r_sMesg = "Error : " & v_FileName & " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return v_bImportSuccess
    End Function

End Class
End Namespace
