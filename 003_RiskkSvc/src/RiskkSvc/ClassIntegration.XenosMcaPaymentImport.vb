' Reads a corporate-action spreadsheet from the folder configured as XenosPath and turns each data
' row into transaction rows in the caller's FoDORDAVIOTransactionTrn table. It first finds the
' header row whose column A reads "Event Type". It then walks the rows below it until column A is
' empty, skipping any row whose column AT is "CXL". The event text in column A picks the
' transaction code and which columns fill the row. Merger-type and reverse-split events produce
' two rows, and a bonus or rights event whose reference already exists also produces a
' cancellation row. The function returns True when it finishes, and any conversion or load error
' propagates to the caller as an exception.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
Imports ValmeLor.ClassException
Imports Renci.SshNet
Imports Renci.SshNet.Sftp
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Xml.Serialization
Imports System.Transactions
Imports System.Data.DataTableExtensions
Imports DevExpress.Spreadsheet
Imports ValmeLor

Namespace RiskkSvc
Partial Public Class ClassIntegration
    '20161215 - upload txn., Main Img-130
    Public Shared Function ImportXenosMCAPymt(ByVal v_sFileName As String _
                                           , ByVal v_sFileCategory As String _
                                           , ByVal v_sBatchID As String _
                                           , ByRef v_DTFoTrn As DsProGenFo.FoDORDAVIOTransactionTrnDataTable _
                                           , ByVal v_iCycle As Integer) As Boolean
        Dim sPath As String = RiskkUtility.GetSetting(MdlGlobalVariable.g_CompanyID, "XenosPath")
        ' The business date for the given cycle is taken once and reused for every row. Dividends
        ' and cancellations use it to move their accounting date forward.
        Dim dtCurrentDate As Date = RiskkUtility.GetBoBizDate(v_iCycle, 0)

        ' The Using block disposes the workbook when the loop ends, including when a cell
        ' conversion throws partway through the sheet.
        Using oSheetBook As New Workbook()

        ' The file is loaded as legacy Xls, so an xlsx file under the same name would not load in
        ' this format.
        oSheetBook.LoadDocument(sPath & v_sFileName, DevExpress.Spreadsheet.DocumentFormat.Xls)
        Dim iRowCount As Integer = 0
        Dim iDataRowStart As Integer = 0

        ' Both loops below are bounded by this used-range row count.
        iRowCount = oSheetBook.Worksheets.ActiveWorksheet.GetUsedRange().RowCount

        ' Finds the header row. If no cell in column A reads "Event Type", iDataRowStart stays 0
        ' and the data loop starts from the first row of the sheet.
        For j As Integer = 0 To iRowCount - 1
            If oSheetBook.Worksheets.ActiveWorksheet.Columns("A")(j).DisplayText.Trim.ToString = "Event Type" Then
                iDataRowStart = j + 1
                Exit For
            End If
        Next

        ' Data rows are read until the first empty column A cell, so a blank line ends the import
        ' even if more rows follow it.
        For j As Integer = iDataRowStart To iRowCount - 1
            If oSheetBook.Worksheets.ActiveWorksheet.Columns("A")(j).Value.IsEmpty Then
                Exit For
            End If

            ' Rows marked CXL in column AT are skipped entirely and add nothing to the table.
            If oSheetBook.Worksheets.ActiveWorksheet.Columns("AT")(j).DisplayText.Trim.ToString <> "CXL" Then

                Dim IsImportDone = False

                ' Each field not set below keeps whatever InitFoDORDAVIOTransactionTrnRow gives
                ' the new row.
                Dim dr As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                dr.qBatchID = v_sBatchID
                dr.qFundCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("H")(j).DisplayText.Trim.ToString
                dr.qStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString
                dr.qProductType = "EQT"
                ' Column AD is read for every event type. CDbl throws on a blank or non-numeric
                ' cell, and that aborts the whole import.
                dr.InterestToMaturity = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).DisplayText)
                Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("B")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.AccDate)
                Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("B")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.TradeDate)
                Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.SettleDate)

                'SI - Cash Dividend, Special Cash Dividend, BI - Bond Interest, BM - Bond Maturity
                Select Case oSheetBook.Worksheets.ActiveWorksheet.Columns("A")(j).DisplayText.Trim.ToString
                    Case "Cash Dividend", "Special Cash Dividend"
                        ' A dividend whose trade date is on or before the business date is booked
                        ' on the business date. Example: trade date 20 June and business date 25
                        ' June give AccDate 25 June, while a trade date of 30 June keeps the
                        ' column B date.
                        If dr.TradeDate <= dtCurrentDate Then
                            dr.AccDate = dtCurrentDate
                        End If
                        dr.qTrnCode = "SI"
                        dr.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).Value.ToString)
                        ' The cell text is converted implicitly to the column's type. The gross
                        ' amount comes from AL and the net amount from AO.
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("AJ")(j).Value.ToString
                        dr.GrossProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AL")(j).DisplayText)
                        dr.CorpExIncome = dr.GrossProceed
                        dr.NetProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AO")(j).DisplayText)
                        ' Tax is optional. A blank AP leaves CorpExTax at the value set by
                        ' InitFoDORDAVIOTransactionTrnRow.
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("AP")(j).DisplayText <> "" Then
                            dr.CorpExTax = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AP")(j).DisplayText)
                        End If
                        dr.SettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                        dr.CorpExSettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                    Case "Bonus Issue", "Stock Dividend"
                        dr.qTrnCode = "SB"
                        dr.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AG")(j).DisplayText)
                        ' The price is the ratio of column W to column X; the string operands
                        ' convert to Double for "/". Example: W = 1 and X = 10 give 0.1. An X of 0
                        ' gives infinity or NaN rather than an exception.
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        dr.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                    Case "Rights Issue", "Rights Issue **"
                        dr.qTrnCode = "SR"
                        dr.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AG")(j).DisplayText)
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        dr.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString

                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("AC")(j).DisplayText <> "" Then
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("AC")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.MaturityDate)
                        End If
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("Y")(j).DisplayText <> "" Then
                            dr.ExercisePrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("Y")(j).Value.ToString
                        End If
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText <> "" Then
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.ExerciseDate)
                        End If
                    Case "Capital Repayment"
                        dr.qTrnCode = "SU"
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText <> "" Then
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.ExerciseDate)
                        End If
                        ' Capital repayment takes its price from AJ, the same column the dividend
                        ' branch uses.
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("AJ")(j).Value.ToString
                        dr.GrossProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AL")(j).DisplayText)
                        dr.NetProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AO")(j).DisplayText)
                        ' The sale cost is the negated net proceed. Example: NetProceed 1500 gives
                        ' SaleCostSC -1500.
                        dr.SaleCostSC = CDec(dr.NetProceed) * -1
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("AP")(j).DisplayText <> "" Then
                            dr.CorpExTax = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AP")(j).DisplayText)
                        End If

                        dr.SettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                        dr.CorpExSettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                    Case "Coupon payment"
                        dr.qTrnCode = "BI"
                        dr.qProductType = "BND"

                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.TradeDate)
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.AccDate)
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.SettleDate)

                        dr.YieldRate = oSheetBook.Worksheets.ActiveWorksheet.Columns("AK")(j).Value().ToString
                        dr.GrossProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AL")(j).DisplayText)
                        dr.NetProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AO")(j).DisplayText)
                        dr.SettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                        dr.CorpExSettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString

                        ' Coupon and redemption rows use RecordSeq 2.
                        dr.RecordSeq = 2

                        dr.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).DisplayText)
                        ' This is called only after every coupon field above is set, so it sees
                        ' the complete row. The finalised check below runs after it.
                        XenosUpdateBondTransactionDetail(dr)

                        ' A row that is not finalised is still added by the common tail, but with
                        ' UploadFlag "C" and an error description instead of being skipped.
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("AW")(j).DisplayText.Trim.ToString() <> "Y" Then
                            'this tag for the bond Coupon did not finalised, we only processed bond coupon with finalised flag is "Y"
                            dr.UploadFlag = "C"
                            dr.ErrDesc = "Bond Coupon with FinalisedFlag <> Y"
                        End If

                    Case "Stock Split without Code Change"
                        dr.qTrnCode = "SL"

                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText <> "" Then
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.ExerciseDate)
                        End If
                        dr.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AG")(j).DisplayText)
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        ' Column T is not read for this event, so the currency comes from a lookup
                        ' on the stock code.
                        dr.SettCurrency = GetXenosStockCurrencyBySedol(dr.qStockCode)
                    Case "Redemption"
                        ' Redemption replaces the column B accounting and trade dates with the
                        ' date in column M.
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("M")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.AccDate)
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("M")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.TradeDate)
                        dr.RecordSeq = 2
                        dr.SettCurrency = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString()
                        ' The quantity is negated, so a string AD cell of 10000 becomes -10000.
                        dr.UnitFaceValue = oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).Value.ToString * -1
                        dr.GrossProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AL")(j).Value.ToString)
                        dr.NetProceed = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AO")(j).Value.ToString)
                        ' GetProductTypeByStockCode may be called twice. A bond gets BM, or TM
                        ' when GetBondType returns one of the listed codes. An equity gets SZ with
                        ' RecordSeq reset to 1. Any other product type leaves the initial
                        ' transaction code and sets UploadFlag "E".
                        If GetProductTypeByStockCode(dr.qStockCode) = "BND" Then
                            dr.qTrnCode = "BM"
                            Select Case RiskkUtility.GetBondType(dr.qStockCode)
                                Case 1, 2, 4, 6, 8, 10, 29
                                    dr.qTrnCode = "TM"
                            End Select
                            dr.qProductType = "BND"
                        ElseIf GetProductTypeByStockCode(dr.qStockCode) = "EQT" Then
                            dr.qTrnCode = "SZ"
                            dr.RecordSeq = 1
                        Else
                            dr.UploadFlag = "E"
                        End If
                    Case "Spin Off"
                        dr.qTrnCode = "SZ"
                        dr.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AG")(j).Value.ToString)
                        dr.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                        dr.qUniqueRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("D")(j).DisplayText.Trim.ToString
                    Case "Reverse Stock Split"
                        dr.qTrnCode = "SQ"
                        ' The first reverse-split row carries the old holding as a negative AD
                        ' quantity, with both stock codes set to column Q.
                        dr.UnitFaceValue = oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).Value.ToString * -1
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        dr.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString
                        dr.qStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString

                        Dim drnew As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                        drnew.qBatchID = v_sBatchID
                        drnew.qFundCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("H")(j).DisplayText.Trim.ToString
                        drnew.qStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString
                        drnew.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                        drnew.qProductType = "EQT"
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("B")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drnew.AccDate)
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("B")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drnew.TradeDate)
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, drnew.SettleDate)
                        drnew.qTrnCode = "SQ"
                        drnew.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        drnew.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AG")(j).Value.ToString)
                        ' The "-2" suffix keeps this row's unique and other references distinct
                        ' from the first row's, which use the same column D and E values.
                        drnew.qUniqueRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("D")(j).DisplayText.Trim.ToString() & "-2"
                        drnew.OtherRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("E")(j).DisplayText.Trim.ToString() & "-2"
                        drnew.FileCategory = v_sFileCategory
                        v_DTFoTrn.Rows.Add(drnew)
                    ' Merger, conversion and code-changing splits build both rows here and add
                    ' them directly. IsImportDone then makes the common tail skip this row.
                    Case "Merger", "Conversion", "Stock Split with Code Change"
                        dr.qTrnCode = "SM"
                        dr.UnitFaceValue = oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).Value.ToString * -1
                        dr.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        dr.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString
                        dr.qStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString

                        ' A non-empty column O marks a stock cross and replaces the column N
                        ' settlement date.
                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText.Length > 0 Then
                            'This is Stock cross
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.SettleDate)
                        Else
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.SettleDate)
                        End If
                        dr.SettleDate = RiskkUtility.WorkDay(dr.SettleDate, -1, RiskkUtility.GetCountryIDByStockCode(dr.qStockCode))
                        dr.ExchgRateSF = 0
                        dr.qUniqueRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("D")(j).DisplayText.Trim.ToString
                        dr.OtherRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("E")(j).DisplayText.Trim.ToString
                        dr.FileCategory = v_sFileCategory

                        ' The outgoing row is added before the incoming row, so the old-code entry
                        ' precedes the new-code entry for each merger line.
                        v_DTFoTrn.Rows.Add(dr)

                        Dim dr1 As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                        dr1.qBatchID = v_sBatchID
                        dr1.qFundCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("H")(j).DisplayText.Trim.ToString
                        dr1.qStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("Q")(j).DisplayText.Trim.ToString
                        dr1.NewStockCode = oSheetBook.Worksheets.ActiveWorksheet.Columns("T")(j).DisplayText.Trim.ToString
                        dr1.qProductType = "EQT"

                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("B")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr1.AccDate)
                        Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("B")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr1.TradeDate)


                        If oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText.Length > 0 Then
                            'This is Stock cross
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("O")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr1.SettleDate)
                        Else
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr1.SettleDate)
                        End If
                        dr1.SettleDate = RiskkUtility.WorkDay(dr1.SettleDate, -1, RiskkUtility.GetCountryIDByStockCode(dr1.NewStockCode))
                        dr1.qTrnCode = "SM"
                        dr1.TranPrice = oSheetBook.Worksheets.ActiveWorksheet.Columns("W")(j).Value.ToString / oSheetBook.Worksheets.ActiveWorksheet.Columns("X")(j).Value.ToString
                        dr1.UnitFaceValue = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AG")(j).Value.ToString)
                        dr1.InterestToMaturity = CDbl(oSheetBook.Worksheets.ActiveWorksheet.Columns("AD")(j).DisplayText)
                        dr1.qUniqueRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("D")(j).DisplayText.Trim.ToString() & "-2"
                        dr1.OtherRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("E")(j).DisplayText.Trim.ToString() & "-2" 'Issue 201811P2016
                        dr1.ExchgRateSF = 0 'Change ExchgRateSF to 0 for issue 20170601S-27
                        dr1.FileCategory = v_sFileCategory
                        v_DTFoTrn.Rows.Add(dr1)


                        ' This stops the common tail from adding dr a second time.
                        IsImportDone = True
                End Select

                If Not IsImportDone Then
                    ' The common tail fills the references and file category for every branch
                    ' except the merger-type branch, then adds dr.
                    dr.qUniqueRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("D")(j).DisplayText.Trim.ToString
                    dr.OtherRef = oSheetBook.Worksheets.ActiveWorksheet.Columns("E")(j).DisplayText.Trim.ToString
                    dr.FileCategory = v_sFileCategory

                    If dr.qTrnCode = "SB" Or dr.qTrnCode = "SR" Then
                        ' For bonus and rights rows whose reference already exists with the flag
                        ' this check tests, a cancellation row is added ahead of the new row.
                        If CheckRefNoExistReversalFlag0(dr.qUniqueRef) Then
                            Date.TryParseExact(oSheetBook.Worksheets.ActiveWorksheet.Columns("N")(j).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dr.AccDate)

                            ' The cancellation row copies batch, fund, reference and trade date
                            ' from dr. Both rows are booked on the business date.
                            Dim drCanceled As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                            drCanceled.qBatchID = dr.qBatchID
                            drCanceled.qFundCode = dr.qFundCode
                            drCanceled.qUniqueRef = dr.qUniqueRef
                            drCanceled.AccDate = dtCurrentDate
                            dr.AccDate = dtCurrentDate
                            drCanceled.TradeDate = dr.TradeDate
                            drCanceled.FileCategory = "CancelledTrade"

                            'the record seq of drCanceled is 3, new record will added in FO_Transaction with RecordSeq = 1 for whole transaction cancellation
                            drCanceled.RecordSeq = 3

                            'Transfer into Cancelled Transaction
                            Dim q As String = drCanceled.qTempTrnID
                            ' The two rows swap temporary IDs, so the cancellation takes the ID
                            ' first given to dr and dr takes the newer one.
                            drCanceled.qTempTrnID = dr.qTempTrnID
                            dr.qTempTrnID = q

                            ' The cancellation row is added before dr, so it comes first in the
                            ' table.
                            v_DTFoTrn.Rows.Add(drCanceled)
                        End If
                    End If
                    v_DTFoTrn.Rows.Add(dr)
                End If
            End If
        Next

        ' True is the only return value. A failure shows up as an exception rather than a False
        ' result.
        Return True
        End Using
    End Function
End Class
End Namespace
