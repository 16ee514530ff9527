' Reads Xenos spreadsheet exports from the folder named by the XenosPath setting and turns their
' rows into staging-table records or front-office transaction rows. Each import follows the same
' path: load the workbook, scan column A of the active sheet for a header label, then read each
' row below it until the first empty column A cell. The Movement and Core imports wipe their
' staging table, write the new rows and archive them under the first date parsed from the file;
' Core may then push prices onward. FAM appends rows and reports its base date to the caller. VCA
' writes no table itself and instead fills a caller-owned transaction table with rows built by
' InitFoDORDAVIOTransactionTrnRow.
Imports System.DateTime
Imports System.Globalization
Imports System.Transactions
Imports DevExpress.Spreadsheet
Imports RiskkSvc.dsSDFRateRef
Imports RiskkSvc.dsSDFRateRefTableAdapters
Imports ValmeLor.FendarenCommon
Imports ValmeLor.MdlCommon
Imports RiskkSvc.DsProGenTableAdapters
Imports ValmeLor.MdlGlobalVariable
Imports RiskkSvc.DbGenTableAdapters
Imports Renci.SshNet
Imports System.Data.Common


Namespace RiskkSvc
Partial Public Class ClassIntegration


#Region "Helper Import & Export"


    ''' <summary>
    ''' Loads a movement sheet into the TmpNorrotorNcmMovement staging table, replacing its previous
    ''' content, and returns True once done; any load, parse or database failure surfaces as an
    ''' exception rather than False.
    ''' </summary>
    Public Shared Function ImportXenosNcmMovement(ByVal v_sFileName As String) As Boolean

        ' The folder setting is joined to the file name by plain concatenation, so the setting
        ' must already end with a path separator.
        Dim sXenosPath As String = FendarenUtility.GetSetting(g_CompanyID, "XenosPath")
        Using oBook As New Workbook
        oBook.LoadDocument(sXenosPath & v_sFileName, DocumentFormat.Xls)

        ' Row indices in both loops are zero-based, and the used-range row count is the upper
        ' bound for both the header search and the data read.
        Dim iMaxRow As Integer = oBook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount
        Dim oData As New TmpNorrotorNcmMovementDataTable
        Dim oTableAdp As New TmpNorrotorNcmMovementTableAdapter
        oTableAdp.Connection = GetConnection()

        ' Stays 0 if no cell matches the header text, so the data loop then starts from the very
        ' first row of the sheet.
        Dim iHeaderRow As Integer
        ' Holds g_dtDefaultDate until a date is parsed from column K; that single value is then
        ' used to archive the whole file.
        Dim _Date As Date = g_dtDefaultDate

        'Find Column Header Row
        For ctr As Integer = 0 To iMaxRow - 1
            ' The match is exact and case-sensitive on trimmed display text; a header found at
            ' index 3 makes data reading start at index 4.
            If oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString = "Bank Code" Then
                iHeaderRow = ctr + 1
                Exit For
            End If
        Next

        'Format Excel to DataTable
        For ctr As Integer = iHeaderRow To iMaxRow - 1
            ' Reading stops at the first row whose column A cell is empty, so any rows after a gap
            ' are ignored.
            If CType(oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr), CellRange).Value.IsEmpty = True Then Exit For 'check null value
            Dim oDRow As TmpNorrotorNcmMovementRow = oData.NewTmpNorrotorNcmMovementRow

            ' Every field is stored as the cell's formatted display text, so values arrive exactly
            ' as the sheet shows them, including any number formatting.
            oDRow.BankCode = oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BankName = oBook.Worksheets.ActiveWorksheet.Columns("B").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BankAccountNo = oBook.Worksheets.ActiveWorksheet.Columns("C").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BankAccountName = oBook.Worksheets.ActiveWorksheet.Columns("D").Cells(ctr).DisplayText.Trim.ToString
            oDRow.FundCode = oBook.Worksheets.ActiveWorksheet.Columns("E").Cells(ctr).DisplayText.Trim.ToString
            oDRow.FundName = oBook.Worksheets.ActiveWorksheet.Columns("F").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SecurityCurrencyCode = oBook.Worksheets.ActiveWorksheet.Columns("G").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SecurityName = oBook.Worksheets.ActiveWorksheet.Columns("H").Cells(ctr).DisplayText.Trim.ToString
            oDRow.AlternateSecurity = oBook.Worksheets.ActiveWorksheet.Columns("I").Cells(ctr).DisplayText.Trim.ToString
            oDRow.ReferenceNo = oBook.Worksheets.ActiveWorksheet.Columns("J").Cells(ctr).DisplayText.Trim.ToString
            oDRow._Date = oBook.Worksheets.ActiveWorksheet.Columns("K").Cells(ctr).DisplayText.Trim.ToString
            ' Only the first non-empty K value is tried, in yyyyMMdd form. If that parse fails,
            ' TryParseExact writes DateTime.MinValue into _Date, and unless g_dtDefaultDate is
            ' also MinValue, later rows are no longer tried.
            If _Date = g_dtDefaultDate AndAlso oBook.Worksheets.ActiveWorksheet.Columns("K").Cells(ctr).DisplayText.Trim.ToString <> "" Then DateTime.TryParseExact(oBook.Worksheets.ActiveWorksheet.Columns("K").Cells(ctr).DisplayText.Trim.ToString, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, _Date)
            oDRow.Description = oBook.Worksheets.ActiveWorksheet.Columns("L").Cells(ctr).DisplayText.Trim.ToString
            oDRow.Remarks = oBook.Worksheets.ActiveWorksheet.Columns("M").Cells(ctr).DisplayText.Trim.ToString
            oDRow.Amount = oBook.Worksheets.ActiveWorksheet.Columns("N").Cells(ctr).DisplayText.Trim.ToString
            oDRow.Balance = oBook.Worksheets.ActiveWorksheet.Columns("O").Cells(ctr).DisplayText.Trim.ToString


            oData.Rows.Add(oDRow)
        Next

        'Handle DataTable
        If oData.Rows.Count > 0 Then
            ' The staging table is cleared only when the file produced at least one row, so an
            ' empty file leaves the previous import in place.
            oTableAdp.DeleteAll()

            ' The new rows are still in the Added state, so Update inserts every one of them.
            oTableAdp.Update(oData)
            ' If no date was parsed, the archive runs with g_dtDefaultDate, or with MinValue after
            ' a failed parse.
            oTableAdp.ArchTmpNorrotorXenosNcmMovement(_Date)
        End If

        Return True
        End Using

    End Function


    ''' <summary>
    ''' Loads a price sheet into the TmpNorrotorXenosCore staging table, replacing its content and
    ''' archiving it. It then optionally applies the staged prices through ClassSODEOD.
    ''' </summary>
    Public Shared Function ImportXenosPriceCore(ByVal v_sFileName As String) As Boolean

        ' These hold whatever UpdateFrmTmpNorrotorXenosCore reports; nothing in this method reads
        ' them afterwards.
        Dim sErrMsg, sMsg As Object
        Dim sXenosPath As String = FendarenUtility.GetSetting(g_CompanyID, "XenosPath")
        Using oBook As New Workbook
        oBook.LoadDocument(sXenosPath & v_sFileName, DocumentFormat.Xls)

        Dim iMaxRow As Integer = oBook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount
        Dim oData As New TmpNorrotorXenosCoreDataTable
        Dim oTableAdp As New TmpNorrotorXenosCoreTableAdapter
        oTableAdp.Connection = GetConnection()

        Dim iHeaderRow As Integer
        Dim _Date As Date = g_dtDefaultDate

        'Find Column Header Row
        For ctr As Integer = 0 To iMaxRow - 1
            ' The header is recognised by the exact text "Reference No" in column A.
            If oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString = "Reference No" Then
                iHeaderRow = ctr + 1
                Exit For
            End If
        Next

        'Format Excel to DataTable
        For ctr As Integer = iHeaderRow To iMaxRow - 1
            If CType(oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr), CellRange).Value.IsEmpty = True Then Exit For 'check null value
            Dim oDRow As TmpNorrotorXenosCoreRow = oData.NewTmpNorrotorXenosCoreRow

            oDRow.ReferenceNo = oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString

            oDRow.BaseDate = oBook.Worksheets.ActiveWorksheet.Columns("B").Cells(ctr).DisplayText.Trim.ToString
            ' Unlike the movement import, column B is parsed without trimming and without an
            ' empty-text check. Surrounding spaces or a blank first cell therefore fail the parse,
            ' and the MinValue written by the failure stops any retry.
            If _Date = g_dtDefaultDate Then DateTime.TryParseExact(oBook.Worksheets.ActiveWorksheet.Columns("B").Cells(ctr).DisplayText, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, _Date)
            oDRow.FundCode = oBook.Worksheets.ActiveWorksheet.Columns("C").Cells(ctr).DisplayText.Trim.ToString
            oDRow.FundAccountNo = oBook.Worksheets.ActiveWorksheet.Columns("D").Cells(ctr).DisplayText.Trim.ToString
            oDRow.FundAccountName = oBook.Worksheets.ActiveWorksheet.Columns("E").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SecurityID = oBook.Worksheets.ActiveWorksheet.Columns("F").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SecurityName = oBook.Worksheets.ActiveWorksheet.Columns("G").Cells(ctr).DisplayText.Trim.ToString
            oDRow.AlternativeSecurityCode = oBook.Worksheets.ActiveWorksheet.Columns("H").Cells(ctr).DisplayText.Trim.ToString
            oDRow.Currency = oBook.Worksheets.ActiveWorksheet.Columns("I").Cells(ctr).DisplayText.Trim.ToString
            oDRow.UnrealizedPL = oBook.Worksheets.ActiveWorksheet.Columns("J").Cells(ctr).DisplayText.Trim.ToString
            oDRow.TradingPL = oBook.Worksheets.ActiveWorksheet.Columns("K").Cells(ctr).DisplayText.Trim.ToString
            ' Quantity comes from the cell's raw value rather than its display text, so sheet
            ' formatting such as separators or rounding does not change it.
            oDRow.Quantity = CType(oBook.Worksheets.ActiveWorksheet.Columns("L").Cells(ctr), CellRange).Value.ToString
            oDRow.BookValue = oBook.Worksheets.ActiveWorksheet.Columns("M").Cells(ctr).DisplayText.Trim.ToString
            oDRow.Cost = oBook.Worksheets.ActiveWorksheet.Columns("N").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketValue = oBook.Worksheets.ActiveWorksheet.Columns("O").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketPrice = oBook.Worksheets.ActiveWorksheet.Columns("P").Cells(ctr).DisplayText.Trim.ToString
            oDRow.PriceType = oBook.Worksheets.ActiveWorksheet.Columns("Q").Cells(ctr).DisplayText.Trim.ToString
            oDRow.DataSource = oBook.Worksheets.ActiveWorksheet.Columns("R").Cells(ctr).DisplayText.Trim.ToString
            oDRow.VendorPrice = oBook.Worksheets.ActiveWorksheet.Columns("S").Cells(ctr).DisplayText.Trim.ToString
            oDRow.DiffFlag = oBook.Worksheets.ActiveWorksheet.Columns("T").Cells(ctr).DisplayText.Trim.ToString


            oData.Rows.Add(oDRow)
        Next

        'Handle DataTable
        If oData.Rows.Count > 0 Then
            ' The table is wiped and replaced, as in the movement import, and only when rows were
            ' read.
            oTableAdp.DeleteALL()

            oTableAdp.Update(oData)
            oTableAdp.ArchTmpNorrotorXenosCore(_Date)

            'Update Price
            If _Date = FendarenUtility.GetBoBizDate(0, 0) Or FendarenUtility.GetSetting(g_CompanyID, "XenosPriceOverwrite") Then
                ClassSODEOD.UpdateFrmTmpNorrotorXenosCore(sErrMsg, sMsg)
            End If
        End If


        Return True
        End Using

    End Function


    ''' <summary>
    ''' Appends a position sheet to the TmpNorrotorXenosFAM staging table and records the file's
    ''' base date in r_sProcessedDate through CheckProcessedDateArray.
    ''' </summary>
    Public Shared Function ImportXenosPriceFAM(ByVal v_sFileName As String, ByRef r_sProcessedDate As ArrayList) As Boolean

        Dim sXenosPath As String = FendarenUtility.GetSetting(g_CompanyID, "XenosPath")
        Using oBook As New Workbook
        oBook.LoadDocument(sXenosPath & v_sFileName, DocumentFormat.Xls)

        Dim iMaxRow As Integer = oBook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount
        Dim oData As New TmpNorrotorXenosFAMDataTable
        Dim oTableAdp As New TmpNorrotorXenosFAMTableAdapter
        oTableAdp.Connection = GetConnection()


        Dim iHeaderRow As Integer
        Dim _Date As Date = g_dtDefaultDate


        'Find Column Header Row
        For ctr As Integer = 0 To iMaxRow - 1
            ' The header is recognised by the exact text "Fund Code" in column A, the same label
            ' used by the VCA import.
            If oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString = "Fund Code" Then
                iHeaderRow = ctr + 1
                Exit For
            End If
        Next

        'Format Excel to DataTable
        For ctr As Integer = iHeaderRow To iMaxRow - 1
            If CType(oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr), CellRange).Value.IsEmpty = True Then Exit For 'check null value
            Dim oDRow As TmpNorrotorXenosFAMRow = oData.NewTmpNorrotorXenosFAMRow

            oDRow.FundCode = oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SecurityCode = oBook.Worksheets.ActiveWorksheet.Columns("B").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SecurityName = oBook.Worksheets.ActiveWorksheet.Columns("C").Cells(ctr).DisplayText.Trim.ToString
            oDRow.RefNo = oBook.Worksheets.ActiveWorksheet.Columns("D").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BalanceType = oBook.Worksheets.ActiveWorksheet.Columns("E").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BaseDate = oBook.Worksheets.ActiveWorksheet.Columns("F").Cells(ctr).DisplayText.Trim.ToString
            If _Date = g_dtDefaultDate Then DateTime.TryParseExact(oBook.Worksheets.ActiveWorksheet.Columns("F").Cells(ctr).DisplayText.Trim.ToString, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, _Date)
            oDRow.LocalCcy = oBook.Worksheets.ActiveWorksheet.Columns("G").Cells(ctr).DisplayText.Trim.ToString
            oDRow.SettlementCcy = oBook.Worksheets.ActiveWorksheet.Columns("H").Cells(ctr).DisplayText.Trim.ToString
            oDRow.LS = oBook.Worksheets.ActiveWorksheet.Columns("I").Cells(ctr).DisplayText.Trim.ToString
            oDRow.Position = oBook.Worksheets.ActiveWorksheet.Columns("J").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BookCostLC = oBook.Worksheets.ActiveWorksheet.Columns("K").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BookValueLC = oBook.Worksheets.ActiveWorksheet.Columns("L").Cells(ctr).DisplayText.Trim.ToString
            oDRow.AccruedInterestPaidLC = oBook.Worksheets.ActiveWorksheet.Columns("M").Cells(ctr).DisplayText.Trim.ToString
            oDRow.ReceivableIncomeLC = oBook.Worksheets.ActiveWorksheet.Columns("N").Cells(ctr).DisplayText.Trim.ToString
            oDRow.AccruedDays = oBook.Worksheets.ActiveWorksheet.Columns("O").Cells(ctr).DisplayText.Trim.ToString
            oDRow.DaysforaYear = oBook.Worksheets.ActiveWorksheet.Columns("P").Cells(ctr).DisplayText.Trim.ToString
            oDRow.CouponEligibleBalance = oBook.Worksheets.ActiveWorksheet.Columns("Q").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketPriceLC = oBook.Worksheets.ActiveWorksheet.Columns("R").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketValueLC = oBook.Worksheets.ActiveWorksheet.Columns("S").Cells(ctr).DisplayText.Trim.ToString
            oDRow.UnrealizedPLLC = oBook.Worksheets.ActiveWorksheet.Columns("T").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BaseCcy = oBook.Worksheets.ActiveWorksheet.Columns("U").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BookCostBC = oBook.Worksheets.ActiveWorksheet.Columns("V").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BookValueBC = oBook.Worksheets.ActiveWorksheet.Columns("W").Cells(ctr).DisplayText.Trim.ToString
            oDRow.AccruedInterestPaidBC = oBook.Worksheets.ActiveWorksheet.Columns("X").Cells(ctr).DisplayText.Trim.ToString
            oDRow.ReceivableIncomeBC = oBook.Worksheets.ActiveWorksheet.Columns("Y").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketPriceBC = oBook.Worksheets.ActiveWorksheet.Columns("Z").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketValueBC = oBook.Worksheets.ActiveWorksheet.Columns("AA").Cells(ctr).DisplayText.Trim.ToString
            oDRow.UnrealizedPLBC = oBook.Worksheets.ActiveWorksheet.Columns("AB").Cells(ctr).DisplayText.Trim.ToString
            oDRow.UnrealizedForexPLBC = oBook.Worksheets.ActiveWorksheet.Columns("AC").Cells(ctr).DisplayText.Trim.ToString
            oDRow.BookValueExchangeRate = oBook.Worksheets.ActiveWorksheet.Columns("AD").Cells(ctr).DisplayText.Trim.ToString
            oDRow.MarketValueExchangeRate = oBook.Worksheets.ActiveWorksheet.Columns("AE").Cells(ctr).DisplayText.Trim.ToString


            oData.Rows.Add(oDRow)
        Next

        'Handle DataTable
        If oData.Rows.Count > 0 Then
            ' Only the first data row's BaseDate text is handed over, so each file is treated as
            ' having one base date.
            CheckProcessedDateArray(r_sProcessedDate, oData(0).BaseDate)
            ' No DeleteAll happens here, so rows from successive files accumulate in the staging
            ' table, and the caller's list tracks which base dates were loaded.
            oTableAdp.Update(oData)


        End If

        Return True
        End Using

    End Function


    ''' <summary>
    ''' Converts each non-cancelled trade row into a FoDORDAVIOTransactionTrn row in the caller's
    ''' table without writing to the database. When CheckRefNoExistReversalFlag0 reports the
    ''' reference, it also adds a paired CancelledTrade row.
    ''' </summary>
    Public Shared Function ImportXenosVCA(ByVal v_sFileName As String, ByVal v_sFileCategory As String, ByVal v_sBatchID As String, ByRef v_DTFoTrn As DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_iCycle As Integer) As Boolean
        Dim sXenosPath As String = FendarenUtility.GetSetting(g_CompanyID, "XenosPath")
        Using oBook As New Workbook
        ' The business date of the requested cycle is fetched up front. It becomes the accounting
        ' date of both rows in a reversal pair.
        Dim dtBizDate As Date = FendarenUtility.GetBoBizDate(v_iCycle, 0)

        oBook.LoadDocument(sXenosPath & v_sFileName, DocumentFormat.Xls)

        Dim iMaxRow As Integer = oBook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount

        Dim iHeaderRow As Integer

        'Find Column Header Row
        For ctr As Integer = 0 To iMaxRow - 1
            If oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString = "Fund Code" Then
                iHeaderRow = ctr + 1
                Exit For
            End If
        Next

        'Format Excel to DataTable
        For ctr As Integer = iHeaderRow To iMaxRow - 1
            If CType(oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr), CellRange).Value.IsEmpty = True Then Exit For 'check null value

            ' Rows whose column U reads exactly CXL are skipped entirely; every other row produces
            ' at least one transaction row.
            If oBook.Worksheets.ActiveWorksheet.Columns("U").Cells(ctr).DisplayText.Trim.ToString <> "CXL" Then 'Verify Reversal Trade


                Dim drTrn As DsProGenFo.FoDORDAVIOTransactionTrnRow

                drTrn = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                drTrn.qBatchID = v_sBatchID

                drTrn.qFundCode = oBook.Worksheets.ActiveWorksheet.Columns("A").Cells(ctr).DisplayText.Trim.ToString
                ' Column D holds semicolon-separated parts, and the second part is the
                ' counterparty code, so "X;ABC" gives "ABC". Text without a semicolon throws
                ' IndexOutOfRangeException and aborts the whole import.
                Dim sCPInfo() As String = oBook.Worksheets.ActiveWorksheet.Columns("D").Cells(ctr).DisplayText.Trim.ToString.Split(";"c)
                drTrn.qCPCode = sCPInfo(1).ToString
                ' ParseExact throws on anything not in yyyyMMdd form, and the same column E value
                ' also supplies AccDate and SettleDate below.
                drTrn.TradeDate = DateTime.ParseExact(oBook.Worksheets.ActiveWorksheet.Columns("E").Cells(ctr).DisplayText, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None)
                drTrn.qStockCode = oBook.Worksheets.ActiveWorksheet.Columns("F").Cells(ctr).DisplayText.Trim.ToString

                ' Sign convention: for Buy, the quantity stays positive and both proceeds are
                ' negated. For any other text, the quantity is negated and the proceeds are kept,
                ' so a sale of 100 with gross proceeds 5000 becomes UnitFaceValue -100 and
                ' GrossProceed 5000. The string-to-Double conversions use the current culture and
                ' throw on non-numeric text.
                If oBook.Worksheets.ActiveWorksheet.Columns("I").Cells(ctr).DisplayText.Trim.ToString = "Buy" Then
                    drTrn.UnitFaceValue = CType(oBook.Worksheets.ActiveWorksheet.Columns("J").Cells(ctr).DisplayText.Trim.ToString, Double)
                    drTrn.GrossProceed = CType(oBook.Worksheets.ActiveWorksheet.Columns("Q").Cells(ctr).DisplayText.Trim.ToString, Double) * -1
                    drTrn.NetProceed = CType(oBook.Worksheets.ActiveWorksheet.Columns("R").Cells(ctr).DisplayText.Trim.ToString, Double) * -1
                Else
                    drTrn.UnitFaceValue = CType(oBook.Worksheets.ActiveWorksheet.Columns("J").Cells(ctr).DisplayText.Trim.ToString, Double) * -1
                    drTrn.GrossProceed = CType(oBook.Worksheets.ActiveWorksheet.Columns("Q").Cells(ctr).DisplayText.Trim.ToString, Double)
                    drTrn.NetProceed = CType(oBook.Worksheets.ActiveWorksheet.Columns("R").Cells(ctr).DisplayText.Trim.ToString, Double)
                End If

                ' Every row from this file gets the same transaction code SZ and product type EQT.
                drTrn.qTrnCode = "SZ"
                drTrn.qUniqueRef = oBook.Worksheets.ActiveWorksheet.Columns("K").Cells(ctr).DisplayText.Trim.ToString
                ' The price is taken from the raw cell value as text and converted on assignment,
                ' so display formatting does not affect it.
                drTrn.TranPrice = CType(oBook.Worksheets.ActiveWorksheet.Columns("N").Cells(ctr), CellRange).Value.ToString
                drTrn.SettCurrency = oBook.Worksheets.ActiveWorksheet.Columns("P").Cells(ctr).DisplayText.Trim.ToString
                drTrn.qProductType = "EQT"
                drTrn.AccDate = DateTime.ParseExact(oBook.Worksheets.ActiveWorksheet.Columns("E").Cells(ctr).DisplayText, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None)
                drTrn.SettleDate = DateTime.ParseExact(oBook.Worksheets.ActiveWorksheet.Columns("E").Cells(ctr).DisplayText, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None)
                drTrn.FileCategory = v_sFileCategory
                ' 1 marks the trade row itself; a reversal row added for the same reference is
                ' marked 3.
                drTrn.RecordSeq = 1

                'Verify Reversal Trade
                If CheckRefNoExistReversalFlag0(drTrn.qUniqueRef) Then
                    'Insert Reversal Trade with Previous Cycle Bizdate
                    Dim drReversal As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                    ' The reversal copies only batch, fund, reference and trade date from the
                    ' trade. Every other field keeps the defaults from
                    ' InitFoDORDAVIOTransactionTrnRow.
                    drReversal.qBatchID = drTrn.qBatchID
                    drReversal.qFundCode = drTrn.qFundCode
                    drReversal.qUniqueRef = drTrn.qUniqueRef
                    ' Both rows of the pair take the cycle's business date as accounting date,
                    ' overriding the column E date set on the trade above.
                    drReversal.AccDate = dtBizDate
                    drTrn.AccDate = dtBizDate
                    drReversal.TradeDate = drTrn.TradeDate
                    drReversal.FileCategory = "CancelledTrade"
                    drReversal.RecordSeq = 3
                    ' The two temporary IDs are swapped, so the reversal carries the ID drawn
                    ' first, for the trade, and the trade carries the one drawn for the reversal.
                    Dim sTempTrnID As String = drReversal.qTempTrnID
                    drReversal.qTempTrnID = drTrn.qTempTrnID
                    drTrn.qTempTrnID = sTempTrnID
                    ' The reversal is added before the trade, so it precedes the trade in the
                    ' table's row order.
                    v_DTFoTrn.Rows.Add(drReversal)
                End If

                v_DTFoTrn.Rows.Add(drTrn)
            End If
        Next

        Return True
        End Using

    End Function


    ''' <summary>
    ''' Creates a detached row, not added to the table, with every column given a non-null default.
    ''' Each call draws a fresh number from the TID run-number counter for the temporary ID.
    ''' </summary>
    Public Shared Function InitFoDORDAVIOTransactionTrnRow(ByVal v_DTTran As DsProGenFo.FoDORDAVIOTransactionTrnDataTable) As DsProGenFo.FoDORDAVIOTransactionTrnRow
        Dim row As DsProGenFo.FoDORDAVIOTransactionTrnRow = v_DTTran.NewFoDORDAVIOTransactionTrnRow()

        row.qTempTrnID = FendarenUtility.RiskkRunNo(g_CompanyID, "TID")
        row.qBatchID = ""
        row.qFundCode = ""
        row.qStockCode = ""
        row.qTrnCode = ""
        row.qTranMethod = 0
        row.qProductType = ""
        ' The counterparty defaults to N/A rather than empty, so reversal rows, which never set
        ' it, keep N/A.
        row.qCPCode = "N/A"
        row.qUniqueRef = ""
        row.AccDate = g_dtDefaultDate
        row.TradeDate = g_dtDefaultDate
        row.SettleDate = g_dtDefaultDate
        row.MaturityDate = g_dtDefaultDate
        row.SettCurrency = ""
        row.UnitFaceValue = 0
        row.TranPrice = 0
        ' The exchange rate defaults to 1 rather than 0, unlike the other numeric fields.
        row.ExchgRateSF = 1.0
        row.GrossProceed = 0
        row.NetProceed = 0
        row.NetProceedFC = 0
        row.SaleCostFC = 0
        row.SaleCostSC = 0
        row.BuyParcelID = ""
        row.YieldRate = 0
        row.AccInt = 0
        row.InterestToMaturity = 0
        row.RolloverFlag = 0
        row.IslamicFlag = 0
        row.ExpBrokerageFee = 0
        row.ExpClearingFee = 0
        row.ExpStampDuty = 0
        row.ExpTax = 0
        row.ExpOtherFee = 0
        row.CorpExIncome = 0
        row.CorpExTax = 0
        row.CorpExFee = 0
        row.CorpExSettCurrency = ""
        row.OtherRef = ""
        row.ExercisePrice = 0
        row.ExerciseDate = g_dtDefaultDate
        row.CallDate = g_dtDefaultDate
        row.LCD = g_dtDefaultDate
        row.NCD = g_dtDefaultDate
        row.NewStockCode = ""
        row.CurrencyPair = ""
        ' New rows start with UploadFlag F and empty error and validation text.
        row.UploadFlag = "F"
        row.ErrDesc = ""
        row.ValidationResult = ""
        row.FileCategory = ""
        row.RecordSeq = 1
        row.qAssetAccType = ""
        Return row
    End Function

#End Region

End Class
End Namespace
