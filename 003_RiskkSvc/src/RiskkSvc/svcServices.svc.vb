' Exposes the IUtilityService operations. Most methods forward their arguments unchanged to shared
' RiskkUtility helpers. Company-scoped calls add the global g_CompanyID themselves. Data-returning
' methods get a connection from GetConnection, assign it to a typed table adapter and return the
' adapter's DataTable. UploadFile writes a streamed upload into a folder taken from a stored
' upload option and logs it in a history table. DownloadFile serves a file, or a freshly zipped
' folder, from under the CrystalReportPath company setting. The class holds no fields of its own;
' the shared state it touches is g_CompanyID, RS_FixService and FendarenServer.userSessionList.
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports RiskkSvc.Exports
Imports DevExpress.Spreadsheet.Charts
Imports DevExpress.Office.Utils
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Xml.Serialization
Imports ValmeLor
Imports RiskkUtility
Imports PdfSharp
Imports PdfSharp.Drawing

#Region "ITS"

Namespace RiskkSvc
Public Class UtilityService
    Implements IUtilityService

    Public Function CurrencyRound(ByVal v_dAmount As Double, ByVal v_sCurrency As String) As Double Implements IUtilityService.CurrencyRound
        Return RiskkUtility.CurrencyRound(v_dAmount, v_sCurrency)
    End Function

    ''' <summary>
    ''' v_dUFV is ByRef, so any change RiskkUtility.CustomRound makes to it flows back to the
    ''' caller. The rounded result is returned as a String rather than a Double.
    ''' </summary>
    Public Function CustomRound(ByRef v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer) As String Implements IUtilityService.CustomRound
        Return RiskkUtility.CustomRound(v_dUFV, v_iRoundDecPoint, v_iRoundOpt)
    End Function

    Public Function GetFundCurrency(ByVal v_sFundCode As String) As String Implements IUtilityService.GetFundCurrency
        Return RiskkUtility.GetFundCurrency(v_sFundCode)
    End Function
    Public Function GetStockCurrency(ByVal v_sStockCode As String) As String Implements IUtilityService.GetStockCurrency
        Return RiskkUtility.GetStockCurrency(v_sStockCode)
    End Function

    Public Function GetStockName(ByVal v_sStockCode As String) As String Implements IUtilityService.GetStockName
        Return RiskkUtility.GetStockName(v_sStockCode)
    End Function

    Public Function GetBoBizDate(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As Date Implements IUtilityService.GetBoBizDate
        Return RiskkUtility.GetBoBizDate(v_iCycle, v_iDateRange)
    End Function

    Public Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date Implements IUtilityService.GetLstBizDateByDate
        Return RiskkUtility.GetLstBizDateByDate(v_dtBizDate)
    End Function

    ''' <summary>
    ''' This local name implements the contract member GetFendarenRunNo. The caller supplies only
    ''' the mode code; the company scope always comes from g_CompanyID.
    ''' </summary>
    Public Function GetRiskkRunNo(ByVal v_ModeCode As String) As String Implements IUtilityService.GetFendarenRunNo
        Return RiskkUtility.RiskkRunNo(g_CompanyID, v_ModeCode)
    End Function

    Public Function GetWeekDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As Date Implements IUtilityService.GetWeekDay
        Return RiskkUtility.GetWeekDay(v_dtBeginDate, v_iNoOfDay)
    End Function

    Public Function GetWorkDay(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String) As Date Implements IUtilityService.GetWorkDay
        Return RiskkUtility.WorkDay(dtBeginDate, iNoOfDay, sHolidayCountry)
    End Function

    Public Function GetWorkDayCash(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String) As Date Implements IUtilityService.GetWorkDayCash
        Return RiskkUtility.GetWorkDayCash(dtBeginDate, iNoOfDay, v_sStockCode)
    End Function

    Public Function GetGlobalCurrency() As String Implements IUtilityService.GetGlobalCurrency
        Return RiskkUtility.GetGlobalCurrency()
    End Function

    ''' <summary>
    ''' r_sMesg and r_sErrMesg are ByRef, so RiskkUtility.GetExchgRate can hand message text back
    ''' alongside the rate. The other seven arguments are forwarded in the same order.
    ''' </summary>
    Public Function GetExchangeRate(ByVal v_RateDate As Date, ByVal v_CommodityCurr As String, ByVal v_PriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_ExchangeMethod As String, ByVal v_iErrLevel As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_iFxSource As Integer) As Double Implements IUtilityService.GetExchangeRate
        Return RiskkUtility.GetExchgRate(v_RateDate, v_CommodityCurr, v_PriceCurr, v_iBuyRate, v_ExchangeMethod, v_iErrLevel, r_sMesg, r_sErrMesg, v_iFxSource)
    End Function

    Public Function GetDesc(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String) As String Implements IUtilityService.GetDesc
        Return RiskkUtility.GetDesc(v_Field, v_Table, v_PKey, v_KeyRecord, v_ExtraCondition)
    End Function

    Public Function GetFinYearStart(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date Implements IUtilityService.GetFinYearStart
        Dim dtStartDate As Date
        ' Unlike GetFinYearEnd, the start date is read through a typed table adapter here rather
        ' than through a RiskkUtility helper.
        Dim oTa As New DsProGenBoTableAdapters.sp_GetFinYearStartTableAdapter
        With oTa

            ' The adapter has to get its connection before GetData runs, because the query uses
            ' whatever connection is assigned at call time.
            .Connection = GetConnection()

            Dim odtFinStart As DsProGenBo.sp_GetFinYearStartDataTable = .GetData(v_FundCode, v_ValDate)
            ' When the procedure returns no row, dtStartDate keeps the default Date value
            ' (midnight, 1 January of year 1) and is returned without error. Callers must treat
            ' that value as "not found".
            If odtFinStart.Rows.Count > 0 Then
                With odtFinStart(0)
                    ' Only the first row is read; any further rows the procedure returns are
                    ' ignored.
                    dtStartDate = .YearStart
                End With
            End If
        End With

        Return dtStartDate
    End Function

    Public Function GetFinYearEnd(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date Implements IUtilityService.GetFinYearEnd
        Return RiskkUtility.GetFinYearEnd(v_FundCode, v_ValDate)
    End Function
    ''' <summary>
    ''' Settings are always looked up for g_CompanyID, so a caller cannot read another company's
    ''' setting through this method.
    ''' </summary>
    Public Function GetCompanySetting(ByVal v_strSettingName As String) As String Implements IUtilityService.GetCompanySetting
        Return RiskkUtility.GetSetting(g_CompanyID, v_strSettingName)
    End Function


    Public Function getRollCheckDate() As Date Implements IUtilityService.getRollCheckDate
        Return RiskkUtility.GetRollCheckDate()
    End Function

    ''' <summary>
    ''' o_ExtraCondition defaults to an empty string, so a caller that omits it checks existence on
    ''' the key column and value alone.
    ''' </summary>
    Public Function CheckRecExist(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, Optional ByVal o_ExtraCondition As String = "") As Boolean Implements IUtilityService.CheckRecExist
        Return RiskkUtility.CheckRecExist(v_sPrimColName, v_sValue, v_sTableName, o_ExtraCondition)
    End Function

    Public Function GetCloseCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer Implements IUtilityService.GetCloseCycle
        Return RiskkUtility.GetCloseCycle(v_sFundCode, v_sStockCode)
    End Function

    ''' <summary>
    ''' Returns at most LookUpCount rows from v_sTableName. It is a generic lookup in which the
    ''' caller names the columns, table, key, criteria, filter and sort order.
    ''' </summary>
    Public Function GetLookUpData(v_sColumnsList As String, v_sTableName As String, Optional v_sKey As String = Nothing, Optional v_sCriteria As String = Nothing, Optional v_sFilterBy As String = Nothing, Optional v_sOrderBy As String = Nothing) As dsSDFGeneral.GeneralLookUpDataTable Implements IUtilityService.GetLookUpData

        Dim odtLkUp As New dsSDFGeneral.GeneralLookUpDataTable

        ' Starts false, so the query runs only if one of the branches below explicitly accepts the
        ' key.
        Dim blnSQLValidationOK As Boolean = False

        ' In VB, comparing a String to Nothing with = is also true for "". An empty key therefore
        ' takes this branch, and Asc is never called on an empty string, which would throw.
        If v_sKey = Nothing Then
            blnSQLValidationOK = True
        Else

            'Prevent SQL Injection Attack
            If Asc(v_sKey) <> 39 And Not v_sKey.Contains("'") Then
                blnSQLValidationOK = True

            End If

        End If

        ' A rejected key skips the query and returns the empty table created above. Callers cannot
        ' tell a rejected key apart from a key with no matches.
        If blnSQLValidationOK = True Then

            Dim oTa As New dsSDFGeneralTableAdapters.GeneralLookUpTableAdapter

            With oTa
                .Connection = GetConnection()
                ' The row cap comes from the LookUpCount company setting through CInt, which
                ' throws if that setting is not numeric. Note that v_sOrderBy is passed ahead of
                ' v_sFilterBy here, the reverse of this method's own parameter order.
                odtLkUp = .GetData(v_sColumnsList, v_sTableName, CInt(RiskkUtility.GetSetting(g_CompanyID, "LookUpCount")), v_sKey, v_sCriteria, v_sOrderBy, v_sFilterBy)
            End With

        End If

        Return odtLkUp
    End Function


    Public Function g_dtSysNow() As Date Implements IUtilityService.g_dtSysNow
        Return RiskkUtility.G_dtSysNow()
    End Function

    Public Function GetColList(ByVal v_sTable As String) As dsSDFSystem.sp_DynamicSQLDataTable Implements IUtilityService.GetColList
        Dim odtSp As New dsSDFSystem.sp_DynamicSQLDataTable
        Dim oTa As New dsSDFSystemTableAdapters.sp_DynamicSQLTableAdapter
        oTa.Connection = GetConnection()
        ' Every apostrophe in the table name is doubled, so it stays inside the N'...' literal.
        ' For example, O'Rate becomes Exec sp_Columns N'O''Rate'.
        Dim strSql As String = "Exec sp_Columns N'" & Replace(v_sTable, "'", "''") & "'"
        odtSp = oTa.GetData(strSql)
        Return odtSp
    End Function

    ''' <summary>
    ''' The SQL text is executed exactly as received. The result is whatever columns that statement
    ''' returns, in the generic dynamic-SQL table shape.
    ''' </summary>
    Public Function GetDynamicData(ByVal v_sSQL As String) As dsSDFSystem.sp_DynamicSQLDataTable Implements IUtilityService.GetDynamicData
        Dim odtSp As dsSDFSystem.sp_DynamicSQLDataTable
        Dim oTa As New dsSDFSystemTableAdapters.sp_DynamicSQLTableAdapter
        oTa.Connection = GetConnection()
        odtSp = oTa.GetData(v_sSQL)
        Return odtSp
    End Function

    ''' <summary>
    ''' Both arguments default to Nothing, so the helper decides the day count when the caller
    ''' supplies only one of them, or neither.
    ''' </summary>
    Public Function GetNoOfSettleDays(Optional ByVal ov_strExchange As String = Nothing, Optional ByVal ov_sStockCode As String = Nothing) As Integer Implements IUtilityService.GetNoOfSettleDays
        Return RiskkUtility.GetNoOfSettleDays(ov_strExchange, ov_sStockCode)
    End Function

    Public Function GetCounterPartyCode(ByVal v_sAccNumber As String) As String Implements IUtilityService.GetCounterPartyCode
        Return RiskkUtility.GetCounterPartyCode(v_sAccNumber)
    End Function

    Public Function GetDBServerName() As String Implements IUtilityService.GetDBServerName

        Dim oSQLCon As New SqlConnection

        oSQLCon = GetConnection()
        ' DataSource is read from the connection string, so the server name is returned without
        ' opening a connection.
        Return oSQLCon.DataSource 'DB Server Name

    End Function
    Public Function GettheTableForReport(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String) As DataSet Implements IUtilityService.GettheTableForReport
        Return RiskkUtility.GettheTableForReport(v_Table, v_Field, v_FieldValue)
    End Function
    Public Function GetCycleDetails(ByVal v_sCol As String, ByVal v_iCycle As Integer) As String Implements IUtilityService.GetCycleDetails
        Return RiskkUtility.GetCycleDetail(v_sCol, v_iCycle)
    End Function

    Public Function GetUserSession() As UserSecurityInfo Implements IUtilityService.GetUserSession
        ' The session is keyed by the WCF caller's primary identity name. The call therefore
        ' relies on the binding supplying a security context and on a session having been stored
        ' under that name.
        Return FendarenServer.userSessionList(ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Function

    Public Function GetFixProtocolConnect() As Boolean Implements IUtilityService.GetFixProtocolConnect
        Dim isConnect As Boolean
        Try
            ' RS_FixService is created lazily on first use and then reused by later calls.
            If RS_FixService Is Nothing Then
                InitialFixService()
            End If
            isConnect = RS_FixService.CheckConnection
        Catch ex As Exception
            isConnect = False
        End Try
        Return isConnect
    End Function

    Public Function AutoCreateSecurity(ByVal v_sStockCode As String,
                                       ByVal v_sStockName As String,
                                       ByVal v_sStockDesc As String,
                                       ByVal v_sProductType As String,
                                       ByVal v_sAssetClass As String,
                                       ByVal v_sCPCode As String,
                                       ByVal v_sSettCurr As String,
                                       ByVal v_sAccType As String,
                                       ByVal v_sSecPdfTable As String,
                                       ByVal v_sSecPdfType As String,
                                       ByVal v_iCycle As Integer,
                                       Optional ByVal v_bApprove As Boolean = True,
                                       Optional ByVal v_sDevFloatCurr As String = "",
                                       Optional ByVal v_sDevFixCode As String = "",
                                       Optional ByVal v_iCalcMethod As Integer = Nothing,
                                       Optional ByVal v_sCurrencyPair As String = Nothing,
                                       Optional ByVal v_dIntRate As Double = Nothing,
                                       Optional ByVal v_iBasis As Integer = -1) As Boolean Implements IUtilityService.AutoCreateSecurity

        Try

            ' An Optional Integer declared as Nothing is 0. A caller passing 0 explicitly is
            ' treated the same as omitting it, and both become calculation method 1.
            If v_iCalcMethod = Nothing Then v_iCalcMethod = 1

            Return RiskkUtility.AutoCreateSecurity(v_sStockCode, v_sStockName, v_sStockDesc, v_sProductType, v_sAssetClass, v_sCPCode, v_sSettCurr, v_sAccType, v_sSecPdfTable, v_sSecPdfType, v_iCycle, v_bApprove, v_sDevFloatCurr, v_sDevFixCode, v_iCalcMethod, v_sCurrencyPair, v_dIntRate, v_iBasis)

        Catch ex As Exception
            ' Throw with no argument rethrows the original exception with its stack trace intact,
            ' so the client sees the helper's error.
            Throw
        End Try
    End Function

    Public Function CalcCcyPairExchgRate(ByVal v_sCurrencyPair As String,
                                         ByVal v_sCurrency1 As String,
                                         ByVal v_dAmount1 As Double,
                                         ByVal v_sCurrency2 As String,
                                         ByVal v_dAmount2 As Double) As Double Implements IUtilityService.CalcCcyPairExchgRate

        ' Both currency and amount pairs are forwarded as given; the rate is derived entirely by
        ' the helper from the pair code and the two legs.
        Return RiskkUtility.CalcCcyPairExchgRate(v_sCurrencyPair, v_sCurrency1, v_dAmount1, v_sCurrency2, v_dAmount2)

    End Function

    Public Function GetAmountByCcyPairExchg(ByVal v_sCurrencyPair As String,
                                         ByVal v_sCurrency As String,
                                         ByVal v_dAmount As Double,
                                         ByVal v_dExchgRate As Double) As Double Implements IUtilityService.GetAmountByCcyPairExchg

        Return RiskkUtility.GetAmountByCcyPairExchg(v_sCurrencyPair, v_sCurrency, v_dAmount, v_dExchgRate)

    End Function

    Public Function PerformEncryptionDecryption(ByVal v_iEncryptDecrypt As Integer) As Boolean Implements IUtilityService.PerformEncryptionDecryption
        Return True
    End Function

    Public Function GetGSTRateByCountryNDate(v_sCountryID As String, v_sSettCurrency As String, v_Date As Date) As Double Implements IUtilityService.GetGSTRateByCountryNDate
        Return RiskkUtility.GetGSTRateByCountryNDate(v_sCountryID, v_sSettCurrency, v_Date)
    End Function
    Public Function GetBndYieldTolerance() As Double Implements IUtilityService.GetBndYieldTolerance
        Return RiskkUtility.GetBndYieldTolerance
    End Function

    Public Function GetFundCycle(ByVal v_sFundCode As String) As Integer Implements IUtilityService.GetFundCycle
        Return RiskkUtility.GetFundCycle(v_sFundCode)
    End Function

    Public Function GetFundType(ByVal v_sFundCode As String) As Integer Implements IUtilityService.GetFundType
        Return RiskkUtility.GetFundType(v_sFundCode)
    End Function

    Public Function GetStockCycle(ByVal v_sStockCode As String) As Integer Implements IUtilityService.GetStockCycle
        Return RiskkUtility.GetStockCycle(v_sStockCode)
    End Function

    Public Function GetCashCycle(ByVal v_sFundCode As String, Optional ByVal v_sStockCode As String = "") As Integer Implements IUtilityService.GetCashCycle
        Return RiskkUtility.GetCashCycle(v_sFundCode, v_sStockCode)
    End Function

    Public Function CheckExtFundMng(ByVal v_sFundCode As String) As Boolean Implements IUtilityService.CheckExtFundMng
        Return RiskkUtility.CheckEFM(v_sFundCode)
    End Function

    Public Function GetFundCshAccruedValuation(ByVal v_sFundCode As String) As Integer Implements IUtilityService.GetFundCshAccruedValuation
        Return RiskkUtility.GetFundCshAccruedValuation(v_sFundCode)
    End Function
    Public Function GetBoDORDAVIOPositionMstHstByFundGrpDate(v_sFundGrpCode As String, v_dtHistoryDate As Date) As DsProGenFo.BoDORDAVIOPositionMstHst_OverviewDataTable Implements IUtilityService.GetBoDORDAVIOPositionMstHstByFundGrpDate

        Dim odtBoDORDAVIOPositionMstHstOverview As DsProGenFo.BoDORDAVIOPositionMstHst_OverviewDataTable
        Dim oTa As New DsProGenFoTableAdapters.BoDORDAVIOPositionMstHst_OverviewTableAdapter
        oTa.Connection = GetConnection()

        ' Returns the overview rows for one fund group on one history date. The adapter's own
        ' query decides which rows match.
        odtBoDORDAVIOPositionMstHstOverview = oTa.GetDataByFundGrpDate(v_sFundGrpCode, v_dtHistoryDate)

        Return odtBoDORDAVIOPositionMstHstOverview

    End Function

    Public Function StockViewDropdownList(v_sProductType As String, v_sStockFilter As String, v_sHistoryDate As Date) As dsSDFCommon.StockViewDropListDataTable Implements IUtilityService.StockViewDropdownList

        Dim odtStockDropdownList As New dsSDFCommon.StockViewDropListDataTable
        Dim oTa As New dsSDFCommonTableAdapters.StockViewDropListTableAdapter

        oTa.Connection = GetConnection()
        With oTa
            ' The product type, the stock filter text and the history date all go to the holdings
            ' query, so the list reflects holdings as at that date.
            odtStockDropdownList = .GetStockHoldingbyProductType(v_sProductType, v_sStockFilter, v_sHistoryDate)


        End With

        Return odtStockDropdownList

    End Function

    Public Function GetBoDORDAVIONavTwrrHstProductMarketValueChartData(v_sFundGrp As String, v_sProductType As String, v_dtStartDate As Date, v_dtEndDate As Date) As DsProGenFo.pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable Implements IUtilityService.GetBoDORDAVIONavTwrrHstProductMarketValueChartData

        Dim odtBoDORDAVIONavTwrrHstProductMarketValueChartData As DsProGenFo.pBoDORDAVIONavTwrrHstProductMarketValueChartDataDataTable
        Dim oTa As New DsProGenFoTableAdapters.pBoDORDAVIONavTwrrHstProductMarketValueChartDataTableAdapter
        oTa.Connection = GetConnection()

        ' The chart series covers the fund group and product type between the two dates, using the
        ' bounds the adapter query applies.
        odtBoDORDAVIONavTwrrHstProductMarketValueChartData = oTa.GetData(v_sFundGrp, v_sProductType, v_dtStartDate, v_dtEndDate)

        Return odtBoDORDAVIONavTwrrHstProductMarketValueChartData

    End Function

    Public Function GetTranInvType(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean) As String Implements IUtilityService.GetTranInvType
        Return RiskkUtility.GetTranInvType(v_sFundCode, v_sStockCode, v_sProductType, v_dtAccDate, v_sMasterID, v_bDefault)
    End Function

    Public Function GetExpFlagByFund(v_sFundCode As String) As Boolean Implements IUtilityService.GetExpFlagByFund
        Return RiskkUtility.GetExpFlag(v_sFundCode)
    End Function
    Public Function GetGSTExpFlagByFund(v_sFundCode As String) As Boolean Implements IUtilityService.GetGSTExpFlagByFund
        Return RiskkUtility.GetGSTExpFlag(v_sFundCode)
    End Function

    Public Sub UploadFile(fileInfo As RemoteFileInfo) Implements IUtilityService.UploadFile
        ' The upload option row is looked up by the client's FileOption code. That row supplies
        ' the destination folder, so clients choose a category rather than a path.
        Dim dtFileUploadOption = New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIOFileUploadOptionSdfTableAdapter() With {.Connection = GetConnection}.GetDataByOptionCode(fileInfo.FileOption)
        If dtFileUploadOption.Rows.Count <= 0 Then
            ' An unknown option code aborts the upload before anything is written to disk.
            Throw New Collections.Generic.KeyNotFoundException($"Error when UploadFile - aaDORDAVIOFileUploadOptionSdf.FileOption type not found : '{fileInfo.FileOption}'")
        Else
            ' If several option rows share a code, only the first row's UploadPath is used.
            Dim sUploadPath As String = dtFileUploadOption.FirstOrDefault()("UploadPath").ToString
            If Directory.Exists(sUploadPath) = False Then
                Directory.CreateDirectory(sUploadPath)
            End If
            ' Path.GetFileName keeps only the file name part of the client-supplied name. For
            ' example, "..\in\trades.csv" lands as "trades.csv" inside the upload folder.
            Dim filePath As String = Path.Combine(sUploadPath, Path.GetFileName(fileInfo.FileName))
            If File.Exists(filePath) Then
                ' Attributes are reset to Normal first, because a read-only file cannot be
                ' deleted. The delete is required because FileMode.CreateNew below throws if the
                ' file still exists.
                File.SetAttributes(filePath, FileAttributes.Normal)
                File.Delete(filePath)
            End If
            Dim bufferSize As Integer = 2048
            'Write the content of received Stream to a new file
            Dim buffer(bufferSize - 1) As Byte
            Using fs As New FileStream(filePath, FileMode.CreateNew, FileAccess.ReadWrite)
                While True
                    ' The incoming stream is copied in 2048-byte chunks until Read returns 0,
                    ' which marks the end of the upload. Each write uses bytesRead, so a short
                    ' final chunk is not padded.
                    Dim bytesRead As Integer = fileInfo.FileByteStream.Read(buffer, 0, bufferSize)
                    If bytesRead = 0 Then
                        Exit While
                    End If
                    fs.Write(buffer, 0, bytesRead)
                End While
                'close file stream
                fs.Close()
            End Using

            File.SetAttributes(filePath, FileAttributes.Normal)

            'Update aaDORDAVIOFileUploadHst with current filepath, user & local time
            Dim taFileUploadHst = New Global.RiskkSvc.dsSDFGeneralTableAdapters.aaDORDAVIOFileUploadHstTableAdapter() With {.Connection = GetConnection}
            ' The history row records the option code, the final server path, the uploading user
            ' and the server's local time, and it is written only after the file is complete.
            taFileUploadHst.Insert(fileInfo.FileOption, filePath, fileInfo.UserId, DateTime.Now())

        End If

    End Sub

    Public Function DownloadFile(DownloadType As String, fileName As String) As IO.Stream Implements IUtilityService.DownloadFile
        Dim oSettingSvc As New SettingService
        ' Every download is resolved relative to the CrystalReportPath company setting.
        Dim v_strExportPath As String = GetCompanySetting("CrystalReportPath")
        ' The root is normalised to end in exactly one separator. Without it, a sibling folder
        ' such as C:\Exp2 would pass a prefix test against C:\Exp.
        Dim sExportRoot As String = Path.GetFullPath(v_strExportPath).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        ' The requested name is resolved to a full path and must stay under the root. For example,
        ' with root C:\Exp\ the name "..\other.txt" resolves to C:\other.txt and gets an empty
        ' stream instead.
        If Not Path.GetFullPath(Path.Combine(v_strExportPath, fileName)).StartsWith(sExportRoot, StringComparison.OrdinalIgnoreCase) Then
            Return Stream.Null
        End If
        ' For a zip download, fileName names a folder under the root. An existing zip is deleted
        ' first because ZipFile.CreateFromDirectory throws if the destination file already exists.
        If DownloadType.Contains(".zip") Then
            If File.Exists(Path.Combine(v_strExportPath, fileName + ".zip")) Then
                File.SetAttributes(Path.Combine(v_strExportPath, fileName + ".zip"), FileAttributes.Normal)
                File.Delete(Path.Combine(v_strExportPath, fileName + ".zip"))
            End If
            System.IO.Compression.ZipFile.CreateFromDirectory(Path.Combine(v_strExportPath, fileName), Path.Combine(v_strExportPath, fileName + ".zip"))
            ' From here on fileName points at the newly built archive, so the zip is served
            ' instead of the folder.
            fileName = fileName + ".zip"
        End If
        Dim filePath As String = Path.Combine(v_strExportPath, fileName)
        Dim strm As IO.Stream

        ' An empty name or a missing file yields Stream.Null rather than an error, so the client
        ' receives zero bytes.
        If (Not String.IsNullOrEmpty(fileName) AndAlso File.Exists(filePath)) Then
            ' The file is opened read-only with FileShare.ReadWrite, so other processes can keep
            ' writing the report while it is being streamed.
            strm = File.Open(filePath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)


        Else
            strm = Stream.Null
        End If

        Return strm

    End Function
    Public Function GenerateAndDownloadISSHoldingReport(HistoryDate As Date, qFundGrpCode As String) As Stream Implements IUtilityService.GenerateAndDownloadISSHoldingReport

        ' The bytes returned by ToArray are wrapped in a new MemoryStream whose position starts at
        ' zero, so the client reads the report from its first byte.
        Dim ms = New MemoryStream(ClassIntegration.GenerateISSHoldingReport(HistoryDate, qFundGrpCode).ToArray)
        Return ms

    End Function


    Public Function GetFundFXSource(ByVal v_sFundCode As String) As Integer Implements IUtilityService.GetFundFXSource
        Return RiskkUtility.GetFundFxSource(v_sFundCode)
    End Function


    Public Function GetAgencyLstCLoseDate(v_dtValueDate As Date) As Date Implements IUtilityService.GetAgencyLstCLoseDate
        Return RiskkUtility.GetAgencyLstCLoseDate(v_dtValueDate)
    End Function

    Public Function GetAgencyCurrCloseDate() As Date Implements IUtilityService.GetAgencyCurrCloseDate
        Return RiskkUtility.GetAgencyCurrCloseDate()
    End Function

    Public Function GenerateMaybankCustodyClientOnBoardingFile(startDate As Date, endDate As Date) As Boolean Implements IUtilityService.GenerateValnenixCustodyClientOnBoardingFile
        ' Forwards the date range to ClassIntegration and returns its success flag unchanged.
        Return ClassIntegration.GenerateMaybankCustodyClientOnBoardingFile(startDate, endDate)

    End Function


End Class
End Namespace



#End Region ' "ITS"
