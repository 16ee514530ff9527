' Loads a spreadsheet of stock codes and beta values into a report attribute table. It also runs
' the enabled end-of-day check procedures and totals their exception counts, re-runs valuation and
' roll-forward for one holding, and generates start-of-day maturity events for linked notes and
' currency forwards. Each public method creates its own table adapters on the connection from
' RiskkCommon.GetConnection, and most derive dates from RiskkUtility.GetBoBizDate with the cycle
' number, using offset -1 for the previous business date. GenSODEODExcp calls GetCheckHolding and
' uses the same adapters as NAVCheck, CorpEvtCheck and GetValuationCheck. It passes a flag of 1
' and one shared queue number where those methods pass 0 and an empty string. The caller's
' identity from the service security context is passed to the procedures and stamped on rows
' written.
Imports System.ServiceModel
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.CallType
Imports WeknowUdont


Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Reads column A as the stock code and column B as the beta from the first sheet of Beta.xls,
    ''' and writes one "EQT-Beta" attribute row per spreadsheet row. It returns True with the record
    ''' count in r_sMesg. Any failure inside the loop is rethrown wrapped with the file path and the
    ''' row reached.
    ''' </summary>
    Public Function UpdateBetaXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        '0. Extract Stock Code 

        Using wb As New DevExpress.Spreadsheet.Workbook

        ' Declared outside the Try so the Catch can report which 1-based spreadsheet row was being
        ' processed when the failure happened.
        Dim iCnt As Integer
        ' Counts rows written and starts at 0 by Integer default.
        Dim iUpRec As Integer

        Dim sStockCode As String

        Dim sFileType As String = "Beta.xls"
        ' Takes the configured Path of the UploadIndex upload, drops its last 9 characters and
        ' appends "Beta.xls", so the file is read from the same folder. For example,
        ' "C:\Up\Index.xls" loses "Index.xls" and becomes "C:\Up\Beta.xls". Both GetDesc calls
        ' must return the same text for the cut to line up.
        Dim vs_FilePath As String = Microsoft.VisualBasic.Left(RiskkUtility.GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "UploadIndex"), Microsoft.VisualBasic.Len(RiskkUtility.GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", "UploadIndex")) - 9) & sFileType

        ' Load the Stock_Code list document from the file.
        wb.LoadDocument(vs_FilePath, DevExpress.Spreadsheet.DocumentFormat.Xls)

        ' Specify that dates and currency values should be parsed and stored in accordance with the current culture.
        wb.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        ' Loading happens before this Try, so a missing or unreadable file raises the loader's own
        ' exception rather than the wrapped one with the row number.
        Try

            Dim dtAtt As Global.RiskkSvc.dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable = New Global.RiskkSvc.dsClReportWizard.aaDORDAVIORptAttributeSdfDataTable
            Dim taAtt As Global.RiskkSvc.dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter = New Global.RiskkSvc.dsClReportWizardTableAdapters.aaDORDAVIORptAttributeSdfTableAdapter
            Dim rowAtt As dsClReportWizard.aaDORDAVIORptAttributeSdfRow

            taAtt.Connection = RiskkCommon.GetConnection

            ' Taken once before the loop so every row of this upload shares one KeyInDate.
            Dim dtOpsDate As Date = RiskkUtility.G_dtSysNow()

            ' COUNTA in Z1 counts non-empty cells in column A, and after recalculation that count
            ' becomes the last row read. The list must therefore start at A1 with no blank gaps,
            ' or its tail is skipped. A header row would be read as a stock code.
            wb.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(A:A))"

            wb.Worksheets(0).Calculate()

            ' The cell value's text is converted implicitly to Integer. An empty column A gives 0,
            ' the loop does not run, and the message reads "0 Record Uploaded".
            Dim MaxRowCnt As Integer = wb.Worksheets(0).Range("Z1").Value.ToString

            For iCnt = 1 To MaxRowCnt
                ' The cell text passes through ReadStockCode before it is used for the lookup and
                ' stored on the row.
                sStockCode = ReadStockCode(wb.Worksheets(0).Range("A" & iCnt).Value.ToString)

                ' An existing EQT-Beta row for the stock is reused (the first one found), and a
                ' new row is made only when none exists. Repeat uploads therefore overwrite rather
                ' than duplicate.
                dtAtt = taAtt.GetDataByStock_Attri_StkCode("EQT-Beta", sStockCode)

                If dtAtt.Rows.Count = 0 Then
                    rowAtt = dtAtt.NewaaDORDAVIORptAttributeSdfRow
                Else
                    rowAtt = dtAtt.Item(0)
                End If

                rowAtt.qRptAttGrp = "SEC"
                rowAtt.qStockCode = sStockCode
                rowAtt.qFundCode = "N/A"
                rowAtt.Attribute = "EQT-Beta"
                ' The beta is stored as the cell value's ToString text, not as a number.
                rowAtt.Value = wb.Worksheets(0).Range("B" & iCnt).Value.ToString
                rowAtt.KeyInDate = dtOpsDate
                rowAtt.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                ' Only a newly created row needs adding; a fetched row already belongs to dtAtt.
                If dtAtt.Rows.Count = 0 Then
                    dtAtt.Rows.Add(rowAtt)
                End If
                ' Saving happens per spreadsheet row, so rows written before a failure stay saved
                ' when the Catch rethrows.
                taAtt.Update(dtAtt)

                taAtt.Update(rowAtt)

                iUpRec = iUpRec + 1

            Next

            UpdateBetaXls = True
            r_sMesg = iUpRec & " Record Uploaded"

        Catch ex As Exception
            ' The original exception is kept as the inner exception, and iCnt names the
            ' spreadsheet row.
            Throw New Exception("Error : " & vs_FilePath & " Please investigate row " & iCnt, ex)
        End Try

        End Using

    End Function

    ''' <summary>
    ''' Runs the position transaction check procedure for the accounting date and close cycle with
    ''' the upper and lower percentage limits, and returns its rows as they come.
    ''' </summary>
    Public Function GetCheckTran(ByVal v_dtAccDate As Date, ByVal v_iCloseCycle As Integer, ByVal v_iMaxPerc As Integer, ByVal v_iMinPerc As Integer) As DsProGenBo.pBoDORDAVIOPositionTrnCheckTranDataTable
        Try
            Dim ta As New Global.RiskkSvc.DsProGenBoTableAdapters.pBoDORDAVIOPositionTrnCheckTranTableAdapter
            ta.Connection = RiskkCommon.GetConnection
            Dim dt As New DsProGenBo.pBoDORDAVIOPositionTrnCheckTranDataTable
            dt = ta.GetData(v_dtAccDate, v_iCloseCycle, v_iMaxPerc, v_iMinPerc)
            Return dt
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the holding check rows between the last and current accounting dates for the fund
    ''' code or pattern; GenSODEODExcp passes "%%" for all funds. The optional arguments default to
    ''' 0 and an empty string; GenSODEODExcp passes 1 and its queue number.
    ''' </summary>
    Public Function GetCheckHolding(ByVal v_dtLstAccDate As Date,
                                    ByVal v_dtAccDate As Date,
                                    ByVal v_sFundCode As String,
                                    ByVal v_bCheckOnly As Boolean,
                                    Optional ByVal v_iAddExc As Integer = 0,
                                    Optional ByVal v_sSeqNo As String = "") As DsProGenBo.sp_BoHoldingCheckDataTable
        Try
            Dim ta As New Global.RiskkSvc.DsProGenBoTableAdapters.sp_BoHoldingCheckTableAdapter
            ta.Connection = RiskkCommon.GetConnection
            Dim dt As New DsProGenBo.sp_BoHoldingCheckDataTable
            ' The procedure takes the current date before the last date, the reverse of this
            ' method's parameter order. IIf turns the Boolean into 1 or 0, and g_CompanyID
            ' supplies the company.
            dt = ta.GetData(v_dtAccDate, v_dtLstAccDate, v_sFundCode, g_CompanyID, IIf(v_bCheckOnly, 1, 0), ServiceSecurityContext.Current.PrimaryIdentity.Name, v_iAddExc, v_sSeqNo)
            Return dt

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Runs the NAV check procedure for one fund with the value date before the last value date.
    ''' The trailing arguments are fixed at 0 and "", where GenSODEODExcp passes 1 and a queue
    ''' number through the same adapter.
    ''' </summary>
    Public Function NAVCheck(ByVal v_dtValueDate As Date,
                             ByVal v_dtLstValueDate As Date,
                             ByVal v_sFundCode As String) As DsProGenUp.sp_BoNAVCheckDataTable
        Dim ta As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_BoNAVCheckTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        Dim dt As New DsProGenUp.sp_BoNAVCheckDataTable
        dt = ta.GetData(v_dtValueDate, v_dtLstValueDate, v_sFundCode, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "")
        Return (dt)
    End Function

    ''' <summary>
    ''' Returns the corporate event versus security exercise check rows for the value date, with the
    ''' same fixed 0 and "" trailing arguments.
    ''' </summary>
    Public Function CorpEvtCheck(ByVal v_dtValueDate As Date) As DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable
        Dim ta As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_CorpEvtCheck2SecurityExerciseTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        Dim dt As New DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable
        dt = ta.GetDataByDate(v_dtValueDate, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "")
        Return (dt)
    End Function

    ''' <summary>
    ''' Returns the valuation check rows for the date, fund and cycle, with the same fixed 0 and ""
    ''' trailing arguments.
    ''' </summary>
    Public Function GetValuationCheck(ByVal v_dtValueDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As DsProGenUp.sp_BoValuationCheckDataTable
        Dim ta As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_BoValuationCheckTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        Dim dt As New DsProGenUp.sp_BoValuationCheckDataTable
        dt = ta.GetData(v_dtValueDate, v_sFundCode, v_iCycle, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "")
        Return (dt)
    End Function

    ''' <summary>
    ''' Re-runs the end-of-day chain for one fund and stock on the cycle's current business date:
    ''' archive valuation, revalue by product type, roll gains, roll the trial balance, then roll
    ''' NAV. It returns True only after every step succeeds, and any exception propagates to the
    ''' caller.
    ''' </summary>
    Public Function TargetEODCorrection(ByVal v_iCycle As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        TargetEODCorrection = False

        Dim ta As New Global.RiskkSvc.DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectFundDistintByHistoryDateNStockTableAdapter
        Dim dtPreDate, dtAccDate As Date
        Dim clBndValuation As New ClassBndValuation
        Dim clEqtValuation As New ClassEqtValuation
        Dim clCshValuation As New ClassCshValuation
        Dim clDevValuation As New ClassDevValuation
        Dim clDCIValuation As New ClassDCIValuation
        Dim clFWDValuation As New ClassFWDValuation
        Dim clIRSValuation As New ClassIRSValuation
        Dim clAccounting As New ClassAccounting
        ta.Connection = RiskkCommon.GetConnection
        Try
            ' dtAccDate is the cycle's current business date and dtPreDate the previous one.
            dtAccDate = RiskkUtility.GetBoBizDate(v_iCycle)
            dtPreDate = RiskkUtility.GetBoBizDate(v_iCycle, -1)

            ' The archive step runs before the product switch, so it has already happened even
            ' when an unknown product type throws below.
            Call EodArchValuation(v_iCycle, v_sFundCode, v_sStockCode, "", "")

            ' The product type picks one revaluation class, each called with mode 2 and the
            ' accounting date as both start and end date, limited to this fund and stock. An
            ' unlisted type throws before any gain, trial balance or NAV roll.
            Select Case v_sProductType
                Case "BND"
                    Call clBndValuation.BondRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode, True)
                Case "EQT"
                    Call clEqtValuation.EQTRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode, 0)
                Case "CSH"
                    Call clCshValuation.CSHRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode)
                Case "DEV"
                    Call clDevValuation.DEVRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode)
                Case "DCI"
                    Call clDCIValuation.DCIRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode)
                Case "FWD"
                    Call clFWDValuation.FWDRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode)
                Case "IRS"
                    Call clIRSValuation.IRSRevaluation(v_iCycle, 2, dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode)
                Case Else
                    Throw New Exception("Product Type does not exist in TargetEODCorrect")
            End Select

            'Gain/Loss...'
            'Nav...'
            Call RollGains(dtAccDate, dtAccDate, "", v_sFundCode, v_sStockCode)

            'Balancing..'
            Call clAccounting.RollTB(dtPreDate, v_sFundCode, 0)

            ' The trial balance roll above uses the previous business date, while the gains and
            ' NAV rolls use the current one.
            Call RollNav(v_iCycle, dtAccDate, v_sFundCode, "", "", 0)

            TargetEODCorrection = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Resets the four ByRef totals to zero, then runs each check whose company setting is exactly
    ''' the text "True" and adds its findings. Critical counts come from the holding and NAV checks,
    ''' warnings from the transaction and corporate event checks. Incomplete and latest-available
    ''' counts come from the valuation check.
    ''' </summary>
    Public Function GenSODEODExcp(ByRef r_iWarn As Integer, ByRef r_iCritical As Integer, ByRef r_iIncompleteVal As Integer, ByRef r_iLstAvailVal As Integer, ByVal v_iCycle As Integer) As Boolean
        Try
            Dim v_sQueueNo As String

            ' One queue number is drawn per run and passed to every check, so the exceptions they
            ' add share that number.
            v_sQueueNo = RiskkUtility.RiskkRunNo(g_CompanyID, "ESQ")
            r_iWarn = 0
            r_iCritical = 0
            r_iIncompleteVal = 0
            r_iLstAvailVal = 0

            If RiskkUtility.GetSetting(g_CompanyID, "EODCheckHolding") = "True" Then
                'Import HoldingCheck Table Fm SP_BoHoldingCheck. => changes to Holding Table

                Dim dtHoldingCheck As New DsProGenBo.sp_BoHoldingCheckDataTable

                ' Checks holdings from the previous to the current business date for all funds,
                ' check-only, with the add-exception flag set to 1.
                dtHoldingCheck = GetCheckHolding(RiskkUtility.GetBoBizDate(v_iCycle, -1), RiskkUtility.GetBoBizDate(v_iCycle, 0), "%%", True, 1, v_sQueueNo)

                ' Compute returns the number of rows whose Check is non-zero; for example, three
                ' such rows add 3 to the critical count.
                r_iCritical = r_iCritical + dtHoldingCheck.Compute("Count(FundCode)", "Check <> 0")

            End If

            If RiskkUtility.GetSetting(g_CompanyID, "EODCheckTran") = "True" Then
                'SP_GetTranMVCheck                          
                'with @bUpdateTran = 1, will add to Exception - Transaction MV exceeds & Below Pre-set Limits
                Dim ta As New Global.RiskkSvc.DsProRskMoTableAdapters.sp_GetTranMVCheckTableAdapter
                ta.Connection = RiskkCommon.GetConnection
                Dim dt As New DsProRskMo.sp_GetTranMVCheckDataTable
                dt = ta.GetData(RiskkUtility.GetBoBizDate(v_iCycle, 0), ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, v_sQueueNo)

                ' Every row returned by the transaction market value check counts as one warning.
                r_iWarn = r_iWarn + dt.Rows.Count

            End If

            If RiskkUtility.GetSetting(g_CompanyID, "EODCheckNAV") = "True" Then
                'sp_BoNAVCheck
                Dim ta As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_BoNAVCheckTableAdapter
                ta.Connection = RiskkCommon.GetConnection
                Dim dt As New DsProGenUp.sp_BoNAVCheckDataTable
                dt = ta.GetData(RiskkUtility.GetBoBizDate(v_iCycle, 0), RiskkUtility.GetBoBizDate(v_iCycle, -1), "%%", g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, v_sQueueNo)

                ' A row is critical when NAVCheck lies outside -1 to 1: a value of 1.5 or -2
                ' counts, while exactly 1 or -1 does not.
                r_iCritical = r_iCritical + dt.Compute("Count(qFundCode)", "NAVCheck > 1 or NAVCheck < -1")

            End If

            If RiskkUtility.GetSetting(g_CompanyID, "EODCheckValuation") = "True" Then
                'sp_BoValuationCheck  (Complete & Latest Available Val) 
                Dim ta As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_BoValuationCheckTableAdapter
                ta.Connection = RiskkCommon.GetConnection
                Dim dt As New DsProGenUp.sp_BoValuationCheckDataTable
                dt = ta.GetData(RiskkUtility.GetBoBizDate(v_iCycle, 0), "%%", v_iCycle, ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, v_sQueueNo)

                ' The two counts are computed separately, so a row with both IncRecCnt and
                ' LstValRecCnt non-zero adds to both totals.
                r_iIncompleteVal = r_iIncompleteVal + dt.Compute("Count(qFundCode)", "IncRecCnt <> 0")
                r_iLstAvailVal = r_iLstAvailVal + dt.Compute("Count(qFundCode)", "LstValRecCnt <> 0")

            End If

            If RiskkUtility.GetSetting(g_CompanyID, "EODCheckCorpEvt") = "True" Then
                'sp_CorpEvtCheck2SecurityExercise
                Dim ta As New Global.RiskkSvc.DsProGenUpTableAdapters.sp_CorpEvtCheck2SecurityExerciseTableAdapter
                ta.Connection = RiskkCommon.GetConnection
                Dim dt As New DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable
                dt = ta.GetDataByDate(RiskkUtility.GetBoBizDate(v_iCycle, 0), ServiceSecurityContext.Current.PrimaryIdentity.Name, 1, v_sQueueNo)

                ' Every corporate event check row counts as one warning.
                r_iWarn = r_iWarn + dt.Rows.Count

            End If
        Catch ex As Exception
            Throw ex
        End Try

        ' True means the enabled checks ran; findings are reported only through the ByRef counts.
        Return (True)

    End Function

    ''' <summary>
    ''' Builds an empty "HoldingCheck" table with a string FundCode and Double columns for
    ''' brought-forward, current and transaction unit face value and cost, plus Check.
    ''' </summary>
    Private Function GetHoldCheckDT() As DataTable

        Dim dtTemp As New DataTable

        dtTemp.TableName = "HoldingCheck"
        dtTemp.Columns.Add("FundCode", GetType(String))
        dtTemp.Columns.Add("BFUnitFaceValue", GetType(Double))
        dtTemp.Columns.Add("CurUnitFaceValue", GetType(Double))
        dtTemp.Columns.Add("TranUnitFaceValue", GetType(Double))
        dtTemp.Columns.Add("BFCost", GetType(Double))
        dtTemp.Columns.Add("CurCost", GetType(Double))
        dtTemp.Columns.Add("TranCost", GetType(Double))
        dtTemp.Columns.Add("Check", GetType(Double))

        Return dtTemp
    End Function

    ''' <summary>
    ''' Fetches holdings due to mature in the window from the previous business date to the day
    ''' after the current one. For each, it posts an "LM" event through ClassLNK.ExecuteLNKModule,
    ''' then reports how many rows were processed. An empty result gives a count of 0 and still
    ''' returns True.
    ''' </summary>
    Public Function SodLNKMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtSysTranDate As Date = RiskkUtility.GetBoBizDate(v_iCycle)
        Dim dtPrevSysDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, -1)
        Dim iCtr As Integer = 0
        Dim dtAccDate As Date
        Dim dtPreDate As Date
        Dim sCountryCode As String
        Dim sCPCode As String
        Dim clLNK As New ClassLNK

        Dim taLNK As New Global.RiskkSvc.DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturityTableAdapter
        Dim dtLNK As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetDCIHoldingForMaturityDataTable
        taLNK.Connection = RiskkCommon.GetConnection

        dtAccDate = dtSysTranDate
        dtPreDate = dtPrevSysDate
        ' The upper bound is moved one calendar day past the business date, so a business date of
        ' day D queries up to D+1.
        dtAccDate = DateAdd(DateInterval.Day, 1, dtSysTranDate)

        ' Passes 1 first and "%%" for both string filters, together with the cycle and company.
        dtLNK = taLNK.GetData(1, dtPreDate, dtAccDate, v_iCycle, g_CompanyID, "%%", "%%")

        For iRow As Integer = 0 To dtLNK.Rows.Count - 1
            With dtLNK(iRow)
                sCountryCode = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", .StockCurrency)
                ' Single quotes in the country code are doubled because the value is placed inside
                ' a SQL condition string.
                sCPCode = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", .qFundCode, " AND qCountryID ='" & Replace(sCountryCode, "'", "''") & "'")

                ' The maturity date fills all three maturity-related date slots and the purchase
                ' date fills two. Cost goes in negated, and maturity profit and unit face value
                ' are converted to Double.
                Call clLNK.ExecuteLNKModule("", .qMasterID, .ParcelID, v_iCycle, "LM", .qFundCode, .qStockCode, .PurchaseDate, .PurchaseDate, _
                                            .MaturityDate, .MaturityDate, .MaturityDate, .NCD, .qCPCode, .StockCurrency, _
                                            0, 0, .PurchaseYTM, 0, CDbl(.MaturityProfit), 0, 0, CDbl(-.CostSC), _
                                            "SOD LNK Maturity", .qBankAccNo, 0, True, False, .fPriceMultiple, .UnderlyingAsset, .DayCountBasis, .ValCode, .qDerType, _
                                            0, CDbl(.UnitFaceValue), 0, "", .qCurrencyPair)

                iCtr = iCtr + 1
            End With
        Next

        r_sMesg = "100% Completed - " & iCtr & " Record processed during Linked Note Maturity"

        Return True

    End Function

    ''' <summary>
    ''' Runs only when the AutoGenFWDMaturity setting converts to True; CBool throws if that setting
    ''' text is not a Boolean. It fetches forwards maturing in the same window as SodLNKMaturity,
    ''' computes each one's profit or loss from the fixing and reference prices, and posts a "WC"
    ''' event.
    ''' </summary>
    Public Function SodFWDMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        Dim dtSysTranDate As Date = RiskkUtility.GetBoBizDate(v_iCycle)
        Dim dtPrevSysDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, -1)
        Dim iCtr As Integer = 0
        Dim dtAccDate As Date
        Dim dtPreDate As Date
        Dim sCountryCode As String
        Dim sCPCode As String
        Dim clFWD As New ClassFWD

        Dim dPL As Double
        Dim dFixingPrice As Double

        Dim taFWD As New Global.RiskkSvc.DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturityTableAdapter
        Dim dtFWD As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetFWDHoldingForMaturityDataTable
        Dim bAutoGenFWDMaturity As Boolean
        Dim dtUserCurrTime As Date

        taFWD.Connection = RiskkCommon.GetConnection



        bAutoGenFWDMaturity = CBool(RiskkUtility.GetSetting(g_CompanyID, "AutoGenFWDMaturity"))
        If bAutoGenFWDMaturity Then
            ' One timestamp is shared by every event posted in this run.
            dtUserCurrTime = RiskkUtility.G_dtSysNow()
            dtAccDate = dtSysTranDate
            dtPreDate = dtPrevSysDate
            dtAccDate = DateAdd(DateInterval.Day, 1, dtSysTranDate)

            dtFWD = taFWD.GetData(1, dtPreDate, dtAccDate, v_iCycle, g_CompanyID, "%%", "%%")

            For iRow As Integer = 0 To dtFWD.Rows.Count - 1
                With dtFWD(iRow)
                    sCountryCode = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", .StockCurrency)
                    sCPCode = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", .qFundCode, " AND qCountryID ='" & Replace(sCountryCode, "'", "''") & "'")

                    dFixingPrice = .FixingPrice
                    ' A zero fixing price stops the run with the master ID, the NCD date and
                    ' ValCode in the message, so rows after it are not processed.
                    If dFixingPrice = 0 Then
                        Throw New Exception("Generate FWD Maturity: Master ID " & .qMasterID & vbCrLf & Strings.Format(.NCD, "dd-MMM-yyyy") & ": Forward Price for " & .ValCode & " not found!")
                    End If

                    ' With method 1 the profit or loss is face value times (fixing − reference),
                    ' e.g. 1,000,000 × (1.10 − 1.08) = 20,000. Otherwise face value times
                    ' (1/fixing − 1/reference): 1,000,000 × (1/1.25 − 1/1.20) ≈ −33,333.33. Both
                    ' results are rounded for the stock currency.
                    If .iCalcMethod = 1 Then
                        dPL = RiskkUtility.CurrencyRound(CDbl(.UnitFaceValue) * (dFixingPrice - .fRefPrice), .StockCurrency)
                    Else    'iCalcMethod = 0 (Default)
                        'Convert Unit Facevalue to Quantity to compute PnL
                        dPL = RiskkUtility.CurrencyRound(CDbl(.UnitFaceValue) * ((1 / dFixingPrice) - (1 / .fRefPrice)), .StockCurrency)
                    End If

                    ' Posts the negated unit face value with the computed profit or loss in both
                    ' profit arguments, using the custodian code looked up above.
                    Call clFWD.ExecuteFWDModule("", .qMasterID, "WC", .qFundCode, dtSysTranDate, .NCD, dtSysTranDate, .MaturityDate, dtSysTranDate, .NCD, _
                                                CDbl(-.UnitFaceValue), dPL, .qCPCode, 0, 0, 0, .fRefPrice, .fRefPrice, dPL, 0, dFixingPrice, .StockCurrency, _
                                                .qStockCode, sCPCode, "SOD FWD Maturity", dtUserCurrTime, ServiceSecurityContext.Current.PrimaryIdentity.Name, "", True, False, "", .vaHedgeTagKey, "", .ValCode, _
                                                .ReferenceNo, .PurchaseDate, .qVoucherID, .fRefPrice)

                    iCtr = iCtr + 1
                End With
            Next
        End If

        ' Runs the forward maturity reconciliation procedure for company ID "NM" only, and only
        ' when auto-generation is on, over the previous to current business date. Its result is
        ' not read.
        If bAutoGenFWDMaturity And g_CompanyID = "NM" Then
            Dim taXenosFWD As New Global.RiskkSvc.DsProGenBoTableAdapters.spXenosFWDMaturityReconTableAdapter
            taXenosFWD.Connection = RiskkCommon.GetConnection

            taXenosFWD.GetData(v_iCycle, dtPrevSysDate, dtSysTranDate, g_CompanyID, ServiceSecurityContext.Current.PrimaryIdentity.Name)
        End If

        ' When auto-generation is off, iCtr stays 0 and the message reports 0 records.
        r_sMesg = "100% Completed - " & iCtr & " Record processed during Currency Forward Maturity"

        Return True
    End Function

    ''' <summary>
    ''' Delegates the whole withdrawal generation to the adapter's SodAutoGenFundWithdrawal query
    ''' with the cycle, company and caller identity, and returns True once it completes.
    ''' </summary>
    Public Function SodAutoGenFundWithdrawal(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        Dim taWithdrawal As New Global.RiskkSvc.DsProEqtFoTableAdapters.FoEqtPositionTrnTableAdapter
        taWithdrawal.Connection = RiskkCommon.GetConnection

        Call taWithdrawal.SodAutoGenFundWithdrawal(v_iCycle, g_CompanyID, RiskkUtility.GetPrimaryIdentity)

        Dim oRecCnt As Object = Nothing
        r_sMesg = "100% Completed - " & oRecCnt & " All Fund Withdrawal Auto-Generated."

        Return True

    End Function

End Class
End Namespace
