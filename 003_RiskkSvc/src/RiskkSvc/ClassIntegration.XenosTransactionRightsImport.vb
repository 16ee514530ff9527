' Reads spreadsheet exports from the folder named by the XenosPath setting and turns their lines
' into rows of a FoDORDAVIOTransactionTrn table that the caller passes by reference. Each import
' finds a header row by its text in column A. It then reads the data rows below it, building each
' new row through InitFoDORDAVIOTransactionTrnRow before adding it to the table. The
' rights-exercise and trade imports create transaction rows. The exchange-rate import instead
' works on rows already in the table: it sets ExchgRateSF by matching reference numbers, then adds
' cancellation and security in/out rows whose references are not yet present, so its results
' depend on what the earlier imports have already added.
Imports DevExpress.Spreadsheet

Namespace RiskkSvc
Partial Public Class ClassIntegration

    ''' <summary>
    ''' Turns each non-cancelled line of a rights-exercise sheet into two equity rows with trade
    ''' code SM. One is for the stock in column F, with the quantity from L negated. The other is
    ''' for the stock in column I, with quantity M and cost N, and its proceeds are N negated. For
    ''' reference 12345 in column A, the rows get unique refs 12345 and 12345-2. Rows are added to
    ''' v_DTFoTrn in place, and file or conversion errors surface as exceptions.
    ''' </summary>
    Public Shared Function ImportXenosRightsExercise(ByVal v_sFileName As String, ByVal v_sFileCategory As String, ByVal v_sBatchID As String, _
                                                ByRef v_DTFoTrn As dsProGenFo.FoDORDAVIOTransactionTrnDataTable) As Boolean
        ' Stays 0 if the header text is never found, so the data loop then starts at the sheet's
        ' first row.
        Dim iFirstRowData As Integer
        Dim iTotalRows As Integer

        Dim svrpath As String
        ' The folder prefix is joined directly to the file name, so it must end with a path
        ' separator for the path to point inside the folder.
        svrpath = RiskkUtility.GetSetting(g_CompanyID, "XenosPath")

        ' Create an instance of the workbook
        Using workbook As New Workbook()

        ' Load the document from the file.
        workbook.LoadDocument(svrpath & v_sFileName, DocumentFormat.Xls)

        ' The used-range row count bounds both scans of the sheet below.
        iTotalRows = workbook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount

        For iRow As Integer = 0 To iTotalRows - 1
            ' The header row is found by an exact match on trimmed text; data begins on the next
            ' row.
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString = "Exercise Reference No" Then
                iFirstRowData = iRow + 1
                Exit For
            End If
        Next
        For iRow As Integer = iFirstRowData To iTotalRows - 1
            ' A blank column-A cell ends the data block, so any lines after the first gap are
            ' ignored.
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).Value.IsEmpty Then
                Exit For
            Else
                ' Lines flagged CXL in column S are skipped entirely and produce no rows.
                If workbook.Worksheets.ActiveWorksheet.Columns("S")(iRow).DisplayText.Trim.ToString <> "CXL" Then
                    Dim newRowDetl As dsProGenFo.FoDORDAVIOTransactionTrnRow
                    ' Detail row for the stock in column F; it is filled now but added to the
                    ' table only after the column-I row.
                    newRowDetl = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                    newRowDetl.qBatchID = v_sBatchID
                    newRowDetl.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText.Trim.ToString
                    newRowDetl.qProductType = "EQT"
                    ' CDbl on the display text throws if column L is blank or non-numeric, which
                    ' stops the whole import.
                    newRowDetl.InterestToMaturity = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("L")(iRow).DisplayText)
                    ' The Boolean result is not used; text not in yyyyMMdd form leaves the field
                    ' at Date.MinValue, because Visual Basic copies the out value back into the
                    ' row property.
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("O")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.AccDate)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("O")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.TradeDate)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("R")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.SettleDate)
                    newRowDetl.qTrnCode = "SM"
                    ' The text of L is multiplied by -1 through Visual Basic's implicit
                    ' string-to-number conversion, so 500 in L gives -500.
                    newRowDetl.UnitFaceValue = CType(workbook.Worksheets.ActiveWorksheet.Columns("L")(iRow).Value.ToString * -1, Decimal)

                    newRowDetl.NewStockCode = workbook.Worksheets.ActiveWorksheet.Columns("F")(iRow).DisplayText.Trim.ToString
                    newRowDetl.qStockCode = workbook.Worksheets.ActiveWorksheet.Columns("F")(iRow).DisplayText.Trim.ToString
                    ' The detail row's settle date is shifted by -1 using the country found for
                    ' the column-F stock, whereas the other row uses the column-I stock.
                    newRowDetl.SettleDate = RiskkUtility.WorkDay(newRowDetl.SettleDate, -1, RiskkUtility.GetCountryIDByStockCode(newRowDetl.qStockCode))


                    Dim newRow As dsProGenFo.FoDORDAVIOTransactionTrnRow
                    newRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                    newRow.qBatchID = v_sBatchID
                    newRow.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText.Trim.ToString
                    newRow.qStockCode = workbook.Worksheets.ActiveWorksheet.Columns("F")(iRow).DisplayText.Trim.ToString
                    ' Here qStockCode and NewStockCode differ (columns F and I), while the detail
                    ' row sets both to column F.
                    newRow.NewStockCode = workbook.Worksheets.ActiveWorksheet.Columns("I")(iRow).DisplayText.Trim.ToString
                    newRow.qProductType = "EQT"
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("O")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRow.AccDate)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("O")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRow.TradeDate)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("R")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRow.SettleDate)
                    ' The settle date of newRow is shifted by -1, using the calendar for
                    ' the stock in column I.
                    newRow.SettleDate = RiskkUtility.WorkDay(newRow.SettleDate, -1, RiskkUtility.GetCountryIDByStockCode(newRow.NewStockCode))
                    newRow.qTrnCode = "SM"
                    ' M supplies this row's UnitFaceValue, while InterestToMaturity repeats column
                    ' L on both rows.
                    newRow.UnitFaceValue = CType(workbook.Worksheets.ActiveWorksheet.Columns("M")(iRow).Value.ToString, Double)
                    newRow.InterestToMaturity = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("L")(iRow).DisplayText)
                    newRow.SaleCostSC = CType(workbook.Worksheets.ActiveWorksheet.Columns("N")(iRow).Value.ToString, Double)
                    ' Gross and net proceeds are both the negated column N, so 1000 in N makes
                    ' both -1000.
                    newRow.GrossProceed = newRow.SaleCostSC * -1
                    newRow.NetProceed = newRow.SaleCostSC * -1


                    ' The -2 suffix keeps this row's reference distinct from the detail row, which
                    ' uses the bare column-A value.
                    newRow.qUniqueRef = workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString & "-2"
                    newRow.FileCategory = v_sFileCategory

                    ' Rows land in the table in this order: the column-I row, then the column-F
                    ' detail row.
                    v_DTFoTrn.Rows.Add(newRow)

                    newRowDetl.qUniqueRef = workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString
                    newRowDetl.FileCategory = v_sFileCategory


                    v_DTFoTrn.Rows.Add(newRowDetl)


                End If

            End If
        Next
        End Using

        ' True is returned on every completed run, including when no data rows were found.
        Return True
    End Function

    ''' <summary>
    ''' Imports a trade sheet and produces one row per data line, using the fund code taken from the
    ''' file name rather than from the sheet. The product type comes from
    ''' RiskkUtility.GetSecurityProductType, with GetProductTypeByStockCode as the fallback, and it
    ''' decides the trade code and the sign handling. When CheckRefNoExistReversalFlag0 returns True
    ''' for the reference, a CancelledTrade row is added ahead of the new row. v_iCycle selects the
    ''' business date used in that case.
    ''' </summary>
    Public Shared Function ImportXenosTransaction(ByVal v_sFileName As String, ByVal v_sFileCategory As String, ByVal v_sBatchID As String, _
                                                    ByRef v_DTFoTrn As dsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_iCycle As Integer) As Boolean
        Dim iFirstRowData As Integer
        Dim iTotalRows As Integer

        Dim svrpath As String
        svrpath = RiskkUtility.GetSetting(g_CompanyID, "XenosPath")

        Dim dBizDate As Date
        ' Business date for the cycle; it is used only as the accounting date when a reference
        ' already exists.
        dBizDate = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sFundCode As String = ""
        ' Create an instance of the workbook
        Using workbook As New Workbook()

        ' The fund code is the text between the first underscore and the first dot of the second
        ' part, so ABC_FUND1.xls gives FUND1. With no underscore, or with no dot in that part
        ' (ABC_FUND1 or A_B_C.xls), sFundCode stays empty and every row gets an empty fund code.
        Dim sFileNameArr() As String = v_sFileName.Split("_")
        If sFileNameArr.Count > 1 Then
            Dim sFundCodeArr() As String = sFileNameArr(1).Split(".")
            If sFundCodeArr.Count > 1 Then
                sFundCode = sFundCodeArr(0).ToString()

            End If
        End If

        ' Load the document from the file.
        workbook.LoadDocument(svrpath & v_sFileName, DocumentFormat.Xls)

        iTotalRows = workbook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount

        For iRow As Integer = 0 To iTotalRows - 1
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString = "Reference No" Then
                iFirstRowData = iRow + 1
                Exit For
            End If
        Next
        For iRow As Integer = iFirstRowData To iTotalRows - 1
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).Value.IsEmpty Then
                Exit For
            Else
                ' Only the part before the first hyphen becomes qUniqueRef, so 12345-1 and 12345-2
                ' both map to 12345.
                Dim sUniqeRef() As String = workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString.Split("-")
                Dim newRowDetl As dsProGenFo.FoDORDAVIOTransactionTrnRow
                newRowDetl = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                newRowDetl.qBatchID = v_sBatchID
                newRowDetl.qFundCode = sFundCode
                ' The transaction method is looked up for every row from the same file-level fund
                ' code.
                newRowDetl.qTranMethod = RiskkUtility.GetFundBondTrnMethod(sFundCode)
                newRowDetl.qStockCode = workbook.Worksheets.ActiveWorksheet.Columns("D")(iRow).DisplayText.Trim.ToString
                newRowDetl.qCPCode = workbook.Worksheets.ActiveWorksheet.Columns("S")(iRow).DisplayText.Trim.ToString
                newRowDetl.qUniqueRef = sUniqeRef(0)
                newRowDetl.SettCurrency = workbook.Worksheets.ActiveWorksheet.Columns("Q")(iRow).DisplayText.Trim.ToString
                newRowDetl.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("J")(iRow).DisplayText)

                ' The price is read from the cell's raw value, while the quantity and amounts use
                ' display text.
                newRowDetl.TranPrice = CType(workbook.Worksheets.ActiveWorksheet.Columns("K")(iRow).Value.ToString, Double)

                newRowDetl.GrossProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("L")(iRow).DisplayText)
                newRowDetl.NetProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("R")(iRow).DisplayText)
                Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.AccDate)
                Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.TradeDate)
                Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("C")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.SettleDate)
                ' Accrued interest is optional; a blank AA leaves AccInt as
                ' InitFoDORDAVIOTransactionTrnRow set it.
                If workbook.Worksheets.ActiveWorksheet.Columns("AA")(iRow).DisplayText.Trim.Length > 0 Then
                    newRowDetl.AccInt = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("AA")(iRow).DisplayText)
                End If

                Dim sProduct As String = ""

                ' The stock-code rule is used only when the security lookup returns an empty
                ' string. Any type other than BND or EQT skips both branches, leaving qProductType
                ' and qTrnCode as initialised and the signs unchanged.
                sProduct = RiskkUtility.GetSecurityProductType(newRowDetl.qStockCode)
                If sProduct = "" Then
                    sProduct = GetProductTypeByStockCode(newRowDetl.qStockCode)
                End If
                Select Case sProduct
                    Case "BND" '################### Bond ######################################################################################################################################

                        newRowDetl.qProductType = "BND"

                        ' A BUY in column I, compared case-insensitively, gives BP with negated
                        ' proceeds and pulls coupon and maturity data for the bond. Anything else
                        ' is a sale, BS, with a negated quantity and the proceeds left as read.
                        If workbook.Worksheets.ActiveWorksheet.Columns("I")(iRow).DisplayText.Trim.ToString.ToUpper = "BUY" Then
                            newRowDetl.qTrnCode = "BP"
                            newRowDetl.GrossProceed = newRowDetl.GrossProceed * -1
                            newRowDetl.NetProceed = newRowDetl.NetProceed * -1
                            XenosUpdateBondTransactionDetail(newRowDetl)
                        Else
                            newRowDetl.qTrnCode = "BS"

                            newRowDetl.UnitFaceValue = newRowDetl.UnitFaceValue * -1

                        End If

                        ' For bond types 1, 2, 4, 6, 8 and 10, the code is remapped after the
                        ' buy/sell choice: BP becomes TP and BS becomes TS. Other bond types keep
                        ' BP or BS.
                        Select Case RiskkUtility.GetBondType(newRowDetl.qStockCode)
                            Case 1, 2, 4, 6, 8, 10
                                If newRowDetl.qTrnCode = "BP" Then
                                    newRowDetl.qTrnCode = "TP"
                                Else
                                    newRowDetl.qTrnCode = "TS"
                                End If
                        End Select

                    Case "EQT" '################### Stock ######################################################################################################################################

                        newRowDetl.qProductType = "EQT"

                        ' Equities follow the same sign rule: buys (SP) negate the proceeds and
                        ' sells (SS) negate the quantity.
                        If workbook.Worksheets.ActiveWorksheet.Columns("I")(iRow).DisplayText.Trim.ToString.ToUpper = "BUY" Then
                            newRowDetl.qTrnCode = "SP"
                            newRowDetl.GrossProceed = newRowDetl.GrossProceed * -1
                            newRowDetl.NetProceed = newRowDetl.NetProceed * -1
                        Else
                            newRowDetl.qTrnCode = "SS"
                            newRowDetl.UnitFaceValue = newRowDetl.UnitFaceValue * -1
                        End If

                End Select

                ' Fees are read for every product type; a blank fee cell makes CDbl throw and
                ' stops the import.
                newRowDetl.ExpBrokerageFee = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("O")(iRow).DisplayText)
                newRowDetl.ExpOtherFee = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("P")(iRow).DisplayText)
                newRowDetl.ExpStampDuty = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("M")(iRow).DisplayText)
                newRowDetl.ExpTax = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("N")(iRow).DisplayText)
                newRowDetl.FileCategory = v_sFileCategory
                ' When the reference already exists, a CancelledTrade row with RecordSeq 3 is
                ' built with the same batch, fund, reference and trade date, and both rows get the
                ' business date as AccDate. The two rows then swap qTempTrnID, so the cancellation
                ' takes the ID the trade row received first and the trade row takes the newer one.
                If CheckRefNoExistReversalFlag0(newRowDetl.qUniqueRef) = True Then
                    Dim newRowDetl2 As dsProGenFo.FoDORDAVIOTransactionTrnRow
                    newRowDetl2 = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                    newRowDetl2.qBatchID = newRowDetl.qBatchID
                    newRowDetl2.qFundCode = newRowDetl.qFundCode
                    newRowDetl2.qUniqueRef = newRowDetl.qUniqueRef
                    newRowDetl2.AccDate = dBizDate
                    newRowDetl.AccDate = dBizDate
                    newRowDetl2.TradeDate = newRowDetl.TradeDate

                    newRowDetl2.FileCategory = "CancelledTrade"
                    newRowDetl2.RecordSeq = 3

                    Dim sTempTrnId As String = newRowDetl2.qTempTrnID

                    newRowDetl2.qTempTrnID = newRowDetl.qTempTrnID
                    newRowDetl.qTempTrnID = sTempTrnId

                    v_DTFoTrn.Rows.Add(newRowDetl2)
                End If
                newRowDetl.NetProceedFC = newRowDetl.NetProceedFC * newRowDetl.ExchgRateSF

                ' The trade row goes in after any cancellation row for the same reference.
                v_DTFoTrn.Rows.Add(newRowDetl)
            End If
        Next
        End Using

        Return True
    End Function

    ''' <summary>
    ''' Copies LCD, NCD and the effective maturity from the first bond-security row linked to the
    ''' stock code; with no match, the row is left untouched. In this file it is called only for
    ''' bond buys.
    ''' </summary>
    Public Shared Sub XenosUpdateBondTransactionDetail(ByRef v_row As dsProGenFo.FoDORDAVIOTransactionTrnRow)
        Dim daBndSecurityPdf As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
        daBndSecurityPdf.Connection = RiskkCommon.GetConnection
        Dim dtBndSecurityPdf As New dsSDFBond.aaBndSecurityPdfDataTable

        dtBndSecurityPdf = daBndSecurityPdf.GetDataByBndLink(v_row.qStockCode)

        If dtBndSecurityPdf.Rows.Count > 0 Then


            v_row.LCD = dtBndSecurityPdf(0).LCD
            v_row.NCD = dtBndSecurityPdf(0).NCD
            v_row.MaturityDate = dtBndSecurityPdf(0).EffectiveMaturity
        End If
    End Sub

    ''' <summary>
    ''' Uses a valuation sheet to set ExchgRateSF on rows already in v_DTFoTrn. It then appends two
    ''' kinds of rows: cancellations for CXL lines that have no matching live line, and security
    ''' in/out entries whose reference is not yet in the table. References are compared on the part
    ''' before the first hyphen. FileCategory is set here directly rather than taken from a
    ''' parameter.
    ''' </summary>
    Public Shared Function ImportXenosTransactionExchangeRate(ByVal v_sFileName As String, ByVal v_sBatchID As String, _
                                                        ByRef v_DTFoTrn As dsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_iCycle As Integer) As Boolean
        Dim iFirstRowData As Integer
        Dim iTotalRows As Integer

        Dim svrpath As String
        svrpath = RiskkUtility.GetSetting(g_CompanyID, "XenosPath")

        Dim dBizDate As Date
        dBizDate = RiskkUtility.GetBoBizDate(v_iCycle, 0)

        ' Create an instance of the workbook
        Using workbook As New Workbook()

        ' Load the document from the file.
        workbook.LoadDocument(svrpath & v_sFileName, DocumentFormat.Xls)

        iTotalRows = workbook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount

        For iRow As Integer = 0 To iTotalRows - 1
            ' The header row for this sheet is the one whose column A reads Fund Code.
            If workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString = "Fund Code" Then
                iFirstRowData = iRow + 1
                Exit For
            End If
        Next

        'For all non-forex transactions, populate ExchgRateSF from the holding valuation columns of the file
        For Each row As dsProGenFo.FoDORDAVIOTransactionTrnRow In v_DTFoTrn
            ' FRX and FWD rows keep whatever rate they already have.
            If row.qProductType = "FRX" Or row.qProductType = "FWD" Then
                Continue For
            End If

            ' The first sheet line whose column-B prefix equals the row's reference prefix decides
            ' the rate: AF divided by AH, rounded to 12 places, so 150 and 100 give 1.5. An AH of
            ' 0 gives 1, and with no matching line the rate is left as it was.
            For iRow As Integer = iFirstRowData To iTotalRows - 1
                If workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).Value.IsEmpty Then
                    Exit For
                Else
                    If workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText.Trim.ToString.Split("-")(0) = row.qUniqueRef.Trim.ToString.Split("-")(0) Then
                        If CType(workbook.Worksheets.ActiveWorksheet.Columns("AH")(iRow).Value.ToString, Double) = 0 Then
                            row.ExchgRateSF = 1 'When these is no Holding, the ExchgRate Shall be published as zero. In this case, assume ExchgRateSF = 1 where USDforeignCcy = active forieign Ccy this means that the bvalue of the SettlCcy and Curr of the instrument is the same and hance 1
                            Exit For
                        End If
                        row.ExchgRateSF = Math.Round(CType(workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).Value.ToString, Double) / CType(workbook.Worksheets.ActiveWorksheet.Columns("AH")(iRow).Value.ToString, Double), 12)
                        Exit For
                    End If
                End If
            Next

            'Currency transactions do not have BV0259 Holding Balance Valuation
            'Hence if SettCcy of the Currency transaction is the same as the Fund currency, set ExchgRateSF = 1 
            'Action HD105219
            If row.ExchgRateSF = 1 And Not FundSettCurrCheck(row.qFundCode, row.SettCurrency) Then
                row.ExchgRateSF = 0 'set them back to zero, for allowing the import of these FR0028 Internal Forex trnsaction
            End If

        Next

        'Find orphan RD0012 CXL reversals and add a cancellation record for them
        For iRow As Integer = iFirstRowData To iTotalRows - 1
            ' This scan, and the nested search inside it, run to the end of the used range without
            ' stopping at a blank column-A cell.
            If Not workbook.Worksheets.ActiveWorksheet.Columns("AZ")(iRow).DisplayText.Trim.ToString = "CXL" Then
                Continue For
            Else
                'Would not Import the RD0012 CXL Passive FX Deal Exchange -if missing reversal SE1072 is given
                If workbook.Worksheets.ActiveWorksheet.Columns("E")(iRow).DisplayText.Trim.ToString.Contains("Internal Forex") = True Then
                    Continue For
                End If

                'Proceed to find out if the reversal is with the same refno i.e. SE1072, else add in RD0012 CXL reversal record
                Dim sUniqeRef() As String = workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText.Trim.ToString.Split("-")
                Dim breversal = False
                ' A CXL line counts as matched if any non-CXL line in the data shares its
                ' reference prefix; CXL lines never match each other.
                For iCheckRow As Integer = iFirstRowData To iTotalRows - 1
                    If Not workbook.Worksheets.ActiveWorksheet.Columns("AZ")(iCheckRow).DisplayText.Trim.ToString = "CXL" Then
                        Dim sUniqeRefCheck() As String = workbook.Worksheets.ActiveWorksheet.Columns("B")(iCheckRow).DisplayText.Trim.ToString.Split("-")
                        If sUniqeRef(0) = sUniqeRefCheck(0) Then
                            breversal = True
                            Exit For
                        End If
                    End If
                Next 'search for reversal
                If breversal = False Then 'this is an orphan reversal; look inside transactions to check this is not a reversal part of a settlement transaction
                    ' If the reference is already in the table, the cancellation is treated as
                    ' part of that transaction and nothing is added.
                    If CheckRecordExistInDT(v_DTFoTrn, sUniqeRef(0)) Then 'the reversal is part of a transaction, therefore skip this
                        Continue For
                    Else
                        ' The cancellation row carries only the batch, the fund from column A, the
                        ' reference, the business date as AccDate, the trade date from M and
                        ' RecordSeq 3, like the cancellation rows built by ImportXenosTransaction.
                        Dim newRowDetl As dsProGenFo.FoDORDAVIOTransactionTrnRow
                        newRowDetl = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                        newRowDetl.qBatchID = v_sBatchID
                        newRowDetl.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString
                        newRowDetl.qUniqueRef = sUniqeRef(0)
                        newRowDetl.AccDate = dBizDate
                        Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("M")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.TradeDate)
                        newRowDetl.FileCategory = "CancelledTrade"
                        newRowDetl.RecordSeq = 3
                        v_DTFoTrn.Rows.Add(newRowDetl)

                    End If
                End If
            End If
        Next 'Find orphan RD0012 reversals

        'Find RD0012 Security In/Out entries that were not imported as part of another transaction
        For iRow As Integer = iFirstRowData To iTotalRows - 1
            ' Only lines whose column E equals one of the two in/out texts exactly are considered.
            If workbook.Worksheets.ActiveWorksheet.Columns("E")(iRow).DisplayText.Trim.ToString = "Security Out Entry for Customer/Firm Account" Or workbook.Worksheets.ActiveWorksheet.Columns("E")(iRow).DisplayText.Trim.ToString = "Security In Entry for Customer/Firm Account" Then
                Dim sUniqeRef() As String = workbook.Worksheets.ActiveWorksheet.Columns("B")(iRow).DisplayText.Trim.ToString.Split("-")

                Dim bfound As Boolean = False
                ' The table's qUniqueRef is compared whole against the sheet prefix. The bound is
                ' read afresh on each pass, so rows added earlier in this loop are included, and a
                ' reference repeated in the sheet yields only one row.
                For iCheck As Integer = 0 To v_DTFoTrn.Count - 1
                    If sUniqeRef(0) = v_DTFoTrn.Item(iCheck).qUniqueRef Then
                        bfound = True
                        Exit For
                    End If
                Next 'Check whether this Security In/Out was part of another transaction and was imported

                If Not bfound Then 'This is a new RD0012 Security In/Out
                    ' Code to import the Security In /Out 
                    Dim newRowDetl As dsProGenFo.FoDORDAVIOTransactionTrnRow
                    newRowDetl = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                    newRowDetl.qBatchID = v_sBatchID
                    newRowDetl.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns("A")(iRow).DisplayText.Trim.ToString

                    newRowDetl.qStockCode = workbook.Worksheets.ActiveWorksheet.Columns("R")(iRow).DisplayText.Trim.ToString
                    newRowDetl.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("Z")(iRow).DisplayText)
                    newRowDetl.qUniqueRef = sUniqeRef(0)

                    ' Out entries (SK) negate the quantity. When the quantity is zero, AF and AH
                    ' go to SaleCostSC and SaleCostFC instead of the proceeds; otherwise AD
                    ' becomes gross and AF net, negated through implicit conversion of the display
                    ' text.
                    If workbook.Worksheets.ActiveWorksheet.Columns("E")(iRow).DisplayText.Trim.ToString = "Security Out Entry for Customer/Firm Account" Then
                        newRowDetl.qTrnCode = "SK"
                        newRowDetl.UnitFaceValue = newRowDetl.UnitFaceValue * -1
                        If newRowDetl.UnitFaceValue = 0 Then 'HD:119376 
                            newRowDetl.SaleCostSC = workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).DisplayText * -1
                            newRowDetl.SaleCostFC = workbook.Worksheets.ActiveWorksheet.Columns("AH")(iRow).DisplayText * -1
                        Else
                            newRowDetl.GrossProceed = workbook.Worksheets.ActiveWorksheet.Columns("AD")(iRow).DisplayText * -1
                            newRowDetl.NetProceed = workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).DisplayText * -1
                        End If

                    Else 'Security In
                        ' In entries (SJ) read the same columns, keeping the signs as they appear
                        ' in the sheet.
                        newRowDetl.qTrnCode = "SJ"
                        If newRowDetl.UnitFaceValue = 0 Then 'HD:119376
                            newRowDetl.SaleCostSC = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).DisplayText)
                            newRowDetl.SaleCostFC = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("AH")(iRow).DisplayText)
                        Else
                            newRowDetl.GrossProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("AD")(iRow).DisplayText)
                            newRowDetl.NetProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).DisplayText)
                        End If
                    End If

                    ' AF or AH of zero gives a rate of 1; otherwise the rate is AF / AH rounded to 12
                    ' places.
                    If CType(workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).Value.ToString, Double) = 0 OrElse CType(workbook.Worksheets.ActiveWorksheet.Columns("AH")(iRow).Value.ToString, Double) = 0 Then
                        newRowDetl.ExchgRateSF = 1
                    Else
                        newRowDetl.ExchgRateSF = Math.Round(CType(workbook.Worksheets.ActiveWorksheet.Columns("AF")(iRow).Value.ToString, Double) / CType(workbook.Worksheets.ActiveWorksheet.Columns("AH")(iRow).Value.ToString, Double), 12)
                    End If

                    newRowDetl.SettCurrency = workbook.Worksheets.ActiveWorksheet.Columns("Q")(iRow).DisplayText.Trim.ToString
                    ' The product type here uses only the stock-code rule, not the security lookup
                    ' used by the trade import.
                    newRowDetl.qProductType = GetProductTypeByStockCode(newRowDetl.qStockCode)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("O")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.SettleDate)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("M")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.AccDate)
                    Date.TryParseExact(workbook.Worksheets.ActiveWorksheet.Columns("M")(iRow).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, newRowDetl.TradeDate)
                    ' SecInOut rows carry RecordSeq 1, whereas the cancellation rows carry 3.
                    newRowDetl.FileCategory = "SecInOut"
                    newRowDetl.RecordSeq = 1
                    v_DTFoTrn.Rows.Add(newRowDetl)

                End If
            End If
        Next 'Find RD0012 Security In/Out
        End Using
        ' True is returned on every completed run, whether or not any rows were added.
        Return True

    End Function


End Class
End Namespace
