' Reads Xenos spreadsheet exports (.xls) from a configured folder into rows of a shared
' transaction DataTable, then checks those rows. Both import functions look in column A of the
' active worksheet for a "Reference No" header. They read the rows below it until column A is
' blank, skip rows marked "CXL", and add one row per remaining entry through
' InitFoDORDAVIOTransactionTrnRow with RecordSeq 1. ImportXenosFx builds forex (FRX) or forward
' (FWD) rows from bought and sold amounts, and ImportXenosCashInOut builds signed cash movements.
' ValidateXenosImportData then goes over the rows in the table, reading fields such as RecordSeq,
' FileCategory and qTrnCode, and sets ValidationResult letter codes, UploadFlag and ErrDesc.
Imports DevExpress.Spreadsheet
Namespace RiskkSvc
Partial Public Class ClassIntegration
    ''' <summary>
    ''' Returns True once the loop ends. A non-numeric amount cell makes CDbl or the implicit
    ''' String-to-Double conversion throw, and a date cell not in yyyyMMdd form makes
    ''' Date.ParseExact throw, so bad input raises an exception rather than returning False.
    ''' </summary>
    Public Shared Function ImportXenosFx(ByVal v_sFileName As String, ByVal v_sFileCategory As String, ByVal v_sBatchID As String, ByRef v_DTFoTrn As DsProGenFo.FoDORDAVIOTransactionTrnDataTable) As Boolean
        Dim v_sXenosPath As String

        ' The setting is joined directly to the file name, so it must end with a path separator:
        ' "C:\in\" + "fx.xls" gives "C:\in\fx.xls".
        v_sXenosPath = FendarenUtility.GetSetting(g_CompanyID, "XenosPath")

        Using workbook As New Workbook()
        workbook.LoadDocument(v_sXenosPath + v_sFileName, DevExpress.Spreadsheet.DocumentFormat.Xls)

        Dim usedRows As Integer = workbook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount
        ' Stays 0 when no header row is found, so the data loop then starts at row 0.
        Dim StartRowIdx As Integer

        'Find Header
        For i As Integer = 0 To usedRows - 1
            Dim cellValue As String
            cellValue = workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).DisplayText.Trim().ToString()

            ' Exact, case-sensitive match after trimming; "Reference no" would not be found.
            If cellValue = "Reference No" Then
                StartRowIdx = i + 1
                Exit For
            End If
        Next

        ' Stops at the first row whose column A is blank, so rows below a gap are never imported.
        For i As Integer = StartRowIdx To usedRows - 1
            If workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).Value.IsEmpty Then
                Exit For
            Else
                ' Column J holds the cancel marker in this layout; the cash file reads it from
                ' column P instead.
                If workbook.Worksheets.ActiveWorksheet.Columns.Item("J").Item(i).DisplayText.Trim().ToString() <> "CXL" Then

                    ' Any product description other than this exact text is treated as spot forex
                    ' (FRX); only an exact match goes to the forward (FWD) branch below.
                    If workbook.Worksheets.ActiveWorksheet.Columns.Item("K").Item(i).DisplayText.Trim().ToString() <> "Outright Forward Forex Trade" Then
                        Dim dr As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                        dr.qBatchID = v_sBatchID
                        dr.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns.Item("B").Item(i).DisplayText.Trim().ToString()

                        dr.qProductType = "FRX"
                        dr.qTranMethod = 1 'Both by default

                        ' Keeps the last three characters of column L, or the whole text when it
                        ' is shorter than three.
                        dr.qCPCode = Microsoft.VisualBasic.Right(workbook.Worksheets.ActiveWorksheet.Columns.Item("L").Item(i).DisplayText.Trim().ToString(), 3)

                        ' Only the part before the first dash is kept as the reference: "X1234-2"
                        ' gives "X1234", and text with no dash is kept whole.
                        Dim arrRefNo() As String = workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).DisplayText.Trim().ToString().Split("-"c)

                        dr.qUniqueRef = arrRefNo(0) 'Xenos Reference

                        Dim CurrencyBought As String = workbook.Worksheets.ActiveWorksheet.Columns.Item("F").Item(i).DisplayText.Trim().ToString()
                        Dim CurrencySold As String = workbook.Worksheets.ActiveWorksheet.Columns.Item("P").Item(i).DisplayText.Trim().ToString()

                        'Buy currency gross profit
                        'Sell currency gross loss

                        dr.AccDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("H").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
                        dr.TradeDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("H").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
                        dr.SettleDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("R").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)

                        'Consolidate from 2 sides now to form a currency pair
                        Dim sCurrencyPair As String = ""
                        ' The comparison below depends on what this call leaves in sCurrencyPair;
                        ' if it is still empty or holds any other text, the row takes the XS
                        ' branch.
                        ValidateCurrencyPair(CurrencyBought, CurrencySold, sCurrencyPair)


                        ' Pair in bought/sold order gives XP: the bought amount (G) is the face
                        ' value and the sold amount (Q) with its sign flipped is the proceeds, so
                        ' G=1000, Q=1350 gives face 1000 and proceeds -1350.
                        If sCurrencyPair = CurrencyBought + "/" + CurrencySold Then
                            dr.CurrencyPair = CurrencyBought + "/" + CurrencySold

                            dr.qTrnCode = "XP"
                            dr.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())

                            ' A String multiplied by -1 is converted to Double by VB's implicit
                            ' conversion, so "1350" becomes -1350.
                            dr.GrossProceed = workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() * -1
                            dr.NetProceed = workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() * -1
                        Else
                            ' Any other result reverses the pair to sold/bought with code XS,
                            ' swapping the roles so face = -Q and proceeds = G.
                            dr.CurrencyPair = CurrencySold + "/" + CurrencyBought
                            dr.qTrnCode = "XS"
                            dr.UnitFaceValue = workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() * -1

                            dr.GrossProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())
                            dr.NetProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())
                        End If

                        ' Settlement currency is the quote side of the final pair: "USD/SGD" gives
                        ' "SGD".
                        dr.SettCurrency = Microsoft.VisualBasic.Right(dr.CurrencyPair, 3)
                        ' Uses the raw cell Value, not DisplayText, so cell number formatting does
                        ' not cut off digits of the rate.
                        dr.ExchgRateSF = workbook.Worksheets.ActiveWorksheet.Columns.Item("I").Item(i).Value.ToString()
                        dr.OtherRef = workbook.Worksheets.ActiveWorksheet.Columns.Item("E").Item(i).DisplayText.Trim().ToString()
                        dr.FileCategory = v_sFileCategory

                        ' ValidateXenosImportData treats RecordSeq 3 rows separately, so rows set
                        ' to 1 here go through its full check path.
                        dr.RecordSeq = 1

                        v_DTFoTrn.Rows.Add(dr)
                    Else
                        Dim dr As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)
                        dr.qBatchID = v_sBatchID
                        dr.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns.Item("B").Item(i).DisplayText.Trim().ToString()

                        dr.qProductType = "FWD"
                        ' Forwards use qTranMethod 0, while FRX rows above use 1.
                        dr.qTranMethod = 0

                        dr.qCPCode = Microsoft.VisualBasic.Right(workbook.Worksheets.ActiveWorksheet.Columns.Item("L").Item(i).DisplayText.Trim().ToString(), 3)

                        Dim arrRefNo() As String = workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).DisplayText.Trim().ToString().Split("-"c)

                        dr.qUniqueRef = arrRefNo(0)

                        dr.AccDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("H").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
                        dr.TradeDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("H").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
                        dr.SettleDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("R").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
                        ' Maturity and settlement both come from column R; MaturityDate must be
                        ' set before ExerciseDate is derived from it below.
                        dr.MaturityDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("R").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)

                        ' The working-day gap picks the code: a result of -2 to 2 gives WC,
                        ' anything larger in size gives WO.
                        If Math.Abs(FendarenUtility.GetWorkDayDiffExcludeHoliday(dr.TradeDate, dr.SettleDate)) <= 2 Then
                            dr.qTrnCode = "WC"
                        Else
                            dr.qTrnCode = "WO"
                        End If

                        ' Forwards carry no rate here; the rate is stored in ExercisePrice by the
                        ' branches below.
                        dr.ExchgRateSF = 0
                        dr.OtherRef = workbook.Worksheets.ActiveWorksheet.Columns.Item("E").Item(i).DisplayText.Trim().ToString()
                        dr.ExerciseDate = FendarenUtility.GetWeekDay(dr.MaturityDate, -2)
                        dr.FileCategory = v_sFileCategory


                        dr.RecordSeq = 1

                        ' The setting value is converted to Boolean implicitly, so it must read as
                        ' a Boolean such as "True" or "False" or the conversion throws. Validation
                        ' can later overwrite this flag.
                        If FendarenUtility.GetSetting(g_CompanyID, "XenosExcludeForward") Then
                            dr.UploadFlag = "C"
                        End If

                        Dim CB As String = workbook.Worksheets.ActiveWorksheet.Columns.Item("F").Item(i).DisplayText.Trim().ToString()
                        Dim CC As String = workbook.Worksheets.ActiveWorksheet.Columns.Item("P").Item(i).DisplayText.Trim().ToString()

                        Dim sFundCurrency As String = FendarenUtility.GetFundCurrency(dr.qFundCode)
                        Dim sCurrencyPair As String = ""
                        Dim sFundTrnDir As String = ""
                        Dim bFundInvolved As Boolean

                        ValidateCurrencyPair(CB, CC, sCurrencyPair)

                        ' The branches below read sFundTrnDir only when this returns True, and
                        ' test it for "BUY" or "SELL"; any other value leaves UnitFaceValue and
                        ' SettCurrency unset for that row.
                        bFundInvolved = CheckInvolveFundCurrency(dr.qFundCode, CB, CC, sFundTrnDir)

                        ' Four cases: pair found or not, crossed with fund currency involved or
                        ' not. The price is always the other leg divided by the face-value leg,
                        ' rounded to 12 places.
                        If sCurrencyPair.Length > 0 And Not bFundInvolved Then
                            dr.CurrencyPair = sCurrencyPair

                            ' Pair in sold/bought order makes the sold leg the face value: G=1000,
                            ' Q=1350 gives face -1350 and price 1000/1350 = 0.740740740741.
                            If sCurrencyPair = CC + "/" + CB Then

                                dr.UnitFaceValue = workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() * -1

                                dr.SettCurrency = Microsoft.VisualBasic.Right(dr.CurrencyPair, 3)
                                ' Both strings are converted to Double before dividing, so a zero
                                ' in column Q gives Infinity or NaN instead of an exception.
                                dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString(), 12)
                            Else

                                dr.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())


                                dr.SettCurrency = Microsoft.VisualBasic.Right(dr.CurrencyPair, 3)
                                ' Bought/sold order: G=1000, Q=1350 gives face 1000 and price
                                ' 1350/1000 = 1.35.
                                dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString(), 12)
                            End If
                        ElseIf sCurrencyPair.Length > 0 And bFundInvolved Then
                            dr.CurrencyPair = sCurrencyPair
                            ' The fund direction, not the pair order, picks the settlement
                            ' currency and face leg here: BUY settles in the bought currency with
                            ' face -Q, and SELL settles in the sold currency with face G.
                            If sFundTrnDir = "BUY" Then
                                dr.SettCurrency = CB
                                dr.UnitFaceValue = workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() * -1
                            ElseIf sFundTrnDir = "SELL" Then
                                dr.SettCurrency = CC
                                dr.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())
                            End If

                            ' The price follows the pair order, using the same rule as the branch
                            ' above.
                            If sCurrencyPair = CC + "/" + CB Then
                                dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString(), 12)
                            Else
                                dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString(), 12)
                            End If
                        ElseIf sCurrencyPair.Length = 0 And bFundInvolved Then
                            'This example might not be right, but just cover the possibility first
                            If sFundTrnDir = "BUY" Then

                                ' No pair was found, so the pair is built from the fund direction:
                                ' BUY uses sold/bought order.
                                dr.CurrencyPair = CC + "/" + CB
                                dr.SettCurrency = CB
                                dr.UnitFaceValue = workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() * -1
                                dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString(), 12)
                            ElseIf sFundTrnDir = "SELL" Then
                                dr.CurrencyPair = CB + "/" + CC
                                dr.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())
                                dr.SettCurrency = CC
                                dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString(), 12)

                            End If
                        ElseIf sCurrencyPair.Length = 0 And Not bFundInvolved Then
                            ' Neither a known pair nor a fund currency: bought/sold order, settled
                            ' in the sold currency.
                            dr.CurrencyPair = CB + "/" + CC

                            dr.UnitFaceValue = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString())


                            dr.SettCurrency = CC
                            dr.ExercisePrice = Math.Round(workbook.Worksheets.ActiveWorksheet.Columns.Item("Q").Item(i).DisplayText.Trim().ToString() / workbook.Worksheets.ActiveWorksheet.Columns.Item("G").Item(i).DisplayText.Trim().ToString(), 12)

                        End If

                        v_DTFoTrn.Rows.Add(dr)
                    End If
                End If

            End If
        Next


        Return True
        End Using
    End Function

    ''' <summary>
    ''' Same header search and blank-row stop as ImportXenosFx, but with a different column layout
    ''' and one row type. Returns True once the loop ends.
    ''' </summary>
    Public Shared Function ImportXenosCashInOut(ByVal v_sFileName As String, ByVal v_sFileCategory As String, ByVal v_sBatchID As String, ByRef v_DTFoTrn As DsProGenFo.FoDORDAVIOTransactionTrnDataTable) As Boolean
        Dim v_sXenosPath As String
        ' As in ImportXenosFx, the path setting must end with a separator.
        v_sXenosPath = FendarenUtility.GetSetting(g_CompanyID, "XenosPath")

        Using workbook As New Workbook()
        workbook.LoadDocument(v_sXenosPath + v_sFileName, DevExpress.Spreadsheet.DocumentFormat.Xls)

        Dim usedRows As Integer = workbook.Worksheets.ActiveWorksheet.GetUsedRange.RowCount
        ' Stays 0 when no "Reference No" header exists, so the data loop starts at row 0.
        Dim StartRowIdx As Integer

        'Find Header
        For i As Integer = 0 To usedRows - 1
            Dim cellValue As String

            cellValue = workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).DisplayText.Trim().ToString()

            If cellValue = "Reference No" Then
                StartRowIdx = i + 1
                Exit For
            End If

        Next
        ' Import ends at the first row with a blank column A.
        For i As Integer = StartRowIdx To usedRows - 1
            If workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).Value.IsEmpty Then
                Exit For
            Else

                ' Skips cancelled rows (column P) and rows whose reference is "SYSTEM". AndAlso
                ' stops after the first test when it fails.
                If workbook.Worksheets.ActiveWorksheet.Columns.Item("P").Item(i).DisplayText.Trim().ToString() <> "CXL" AndAlso workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).DisplayText.Trim().ToString() <> "SYSTEM" Then
                    Dim dr As DsProGenFo.FoDORDAVIOTransactionTrnRow = InitFoDORDAVIOTransactionTrnRow(v_DTFoTrn)

                    dr.qBatchID = v_sBatchID

                    dr.qFundCode = workbook.Worksheets.ActiveWorksheet.Columns.Item("B").Item(i).DisplayText.Trim().ToString()
                    ' Here the whole reference is kept; it is not split on dashes as in
                    ' ImportXenosFx.
                    dr.qUniqueRef = workbook.Worksheets.ActiveWorksheet.Columns.Item("A").Item(i).DisplayText.Trim().ToString()
                    dr.OtherRef = workbook.Worksheets.ActiveWorksheet.Columns.Item("H").Item(i).DisplayText.Trim().ToString()
                    dr.SettCurrency = workbook.Worksheets.ActiveWorksheet.Columns.Item("I").Item(i).DisplayText.Trim().ToString()
                    dr.AccDate = Date.ParseExact(workbook.Worksheets.ActiveWorksheet.Columns.Item("J").Item(i).DisplayText, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None)
                    ' The amount is read unsigned from the sheet; the direction in column K sets
                    ' the sign next.
                    dr.NetProceed = CDbl(workbook.Worksheets.ActiveWorksheet.Columns.Item("L").Item(i).DisplayText.Trim().ToString())

                    ' Case-insensitive test for either spelling, so "cash out" and "CASH_OUT" both
                    ' turn 500 into -500; any other text keeps the sign.
                    If workbook.Worksheets.ActiveWorksheet.Columns.Item("K").Item(i).DisplayText.Trim().ToString().ToUpper() = "CASH OUT" Or workbook.Worksheets.ActiveWorksheet.Columns.Item("K").Item(i).DisplayText.Trim().ToString().ToUpper() = "CASH_OUT" Then
                        dr.NetProceed = dr.NetProceed * -1
                    End If

                    dr.qCPCode = workbook.Worksheets.ActiveWorksheet.Columns.Item("D").Item(i).DisplayText.Trim().ToString()
                    dr.qStockCode = workbook.Worksheets.ActiveWorksheet.Columns.Item("F").Item(i).DisplayText.Trim().ToString()


                    ' ValidateXenosImportData compares FileCategory with the literal
                    ' "XenosCashInOut" to skip checks that do not apply to cash rows, so the
                    ' caller must pass that exact text.
                    dr.FileCategory = v_sFileCategory
                    dr.RecordSeq = 1

                    ' A reference already on file for this category is marked "C" at import.
                    ' Validation with v_bFix False also checks this again.
                    If CheckRefNoExist(dr.qUniqueRef, v_sFileCategory) Then
                        dr.UploadFlag = "C"

                    End If

                    v_DTFoTrn.Rows.Add(dr)


                End If
            End If
        Next


        Return True
        End Using
    End Function

    ''' <summary>
    ''' Changes rows in place. Pass v_bFix True to skip the existing-reference check at the end.
    ''' </summary>
    Public Shared Sub ValidateXenosImportData(ByRef v_DTFoTrn As DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_bFix As Boolean)
        For Each dr As DsProGenFo.FoDORDAVIOTransactionTrnRow In v_DTFoTrn
            ' New builder per row. Each failed check adds one letter: F fund, C counterparty, S
            ' stock, P pair, T settlement currency, E corporate-action currency, D product type.
            Dim sbValidate As New Text.StringBuilder

            ' RecordSeq 3 rows skip every letter check, and their ValidationResult is never set
            ' here.
            If dr.RecordSeq = 3 Then

                If dr.qFundCode = "UJSB-EQ" Then
                    dr.UploadFlag = "C"
                    dr.ErrDesc = "Consolidated Fund's Transaction Detected."
                Else
                    If CheckRefNoExist(dr.qUniqueRef, dr.FileCategory) Then
                        ' Run only for references already on file, so the row is filled from the
                        ' stored transaction.
                        FetchTransactionDataByReferenceNumber(dr)
                    End If
                End If

            Else

                ' Several later steps set UploadFlag and ErrDesc again, so the last one to run
                ' wins; an "E" from here can end up as "C".
                If ValidateFundCode(dr.qFundCode) = False Then
                    sbValidate.Append("F")
                    dr.UploadFlag = "E"
                    dr.ErrDesc = "Record with Invalid Fund Code"
                End If

                ' Counterparty and stock checks do not run for cash rows.
                If dr.FileCategory <> "XenosCashInOut" Then
                    If ValidateCPCode(dr.qCPCode) = False Then
                        sbValidate = sbValidate.Append("C")
                    End If

                    ' "N/A" is the not-found result. Two bad stock codes add "S" twice, e.g. "SS".
                    If GetStockLocalCodeByExtCode(dr.qStockCode) = "N/A" Then
                        sbValidate = sbValidate.Append("S")
                    End If
                    If dr.NewStockCode <> "" Then
                        If GetStockLocalCodeByExtCode(dr.NewStockCode) = "N/A" Then
                            sbValidate = sbValidate.Append("S")
                        End If
                    End If
                End If

                ' Only Valid for Forex
                If dr.qProductType = "FRX" Or dr.qProductType = "FWD" Then
                    If CheckCurrencyPair(dr.CurrencyPair) = False Then
                        sbValidate = sbValidate.Append("P")
                    End If
                End If

                ' Skip Validate Non-Trade Transaction
                If dr.qTrnCode <> "SB" And dr.qTrnCode <> "SR" And dr.qTrnCode <> "SZ" And dr.qTrnCode <> "SL" And dr.qTrnCode <> "SM" Then
                    ' Settlement currency is checked for every code except the five listed above.
                    If ValidateCurrencyCode(dr.SettCurrency) = False Then
                        sbValidate = sbValidate.Append("T")
                    End If
                End If

                If dr.qTrnCode = "SI" Or dr.qTrnCode = "SU" Or dr.qTrnCode = "BI" Then
                    ' Only these three codes carry a second settlement currency to check.
                    If ValidateCurrencyCode(dr.CorpExSettCurrency) = False Then
                        sbValidate = sbValidate.Append("E")
                    End If
                End If

                If dr.FileCategory <> "XenosCashInOut" Then
                    If ValidateProductType(dr.qProductType) = False Then
                        sbValidate = sbValidate.Append("D")
                        dr.ErrDesc = "Record with Invalid Product Type Code"
                    End If
                End If


                If dr.FileCategory <> "XenosCashInOut" Then
                    ' An empty code marks the row as an error and "-" marks it filtered; other
                    ' codes leave the flag as it is.
                    Select Case dr.qTrnCode
                        Case ""
                            dr.UploadFlag = "E"
                            dr.ErrDesc = "Record with Invalid Transaction Code"
                        Case "-"
                            dr.UploadFlag = "C"
                            dr.ErrDesc = "Record with filtered Transaction Code"
                    End Select
                End If


                If v_bFix = False Then
                    ' Existing references are handled by code: BI, BM and TM move to RecordSeq 2
                    ' and keep their flag; the codes listed in the empty Case stay unchanged; all
                    ' others are marked "C" unless the stock check failed on a non-forex row,
                    ' which makes them "E".
                    If CheckRefNoExist(dr.qUniqueRef, dr.FileCategory) Then
                        ' Additional Logic for Xenos Purchase and Received
                        ' Cash In and Cash Out handling

                        If dr.qTrnCode = "BI" Or dr.qTrnCode = "BM" Or dr.qTrnCode = "TM" Then
                            dr.RecordSeq = 2
                        Else
                            Select Case dr.qTrnCode
                                Case "SB", "SS", "SP", "BS", "BP", "TS", "TP", "SR"
                                Case Else
                                    ' Both sides of And are evaluated. For FRX or FWD rows a stock
                                    ' failure is ignored here.
                                    If sbValidate.ToString.Contains("S") And dr.qProductType <> "FWD" And dr.qProductType <> "FRX" Then
                                        dr.UploadFlag = "E"
                                        dr.ErrDesc = "Record with Invalid Stock Code"
                                    Else
                                        dr.UploadFlag = "C"
                                        dr.ErrDesc = "Record's Reference Number Exist in Back Office System. (Imported / Cancelled)"
                                    End If
                            End Select
                        End If

                    End If
                End If

                ' Runs after every other step, so this fund always ends as "C" with this message,
                ' whatever was set before.
                If dr.qFundCode = "UJSB-EQ" Then
                    dr.UploadFlag = "C"
                    dr.ErrDesc = "Consolidated Fund's Transaction Detected."
                End If

                ' An empty string means no letter check failed, e.g. "FT" means the fund and
                ' settlement currency checks failed.
                dr.ValidationResult = sbValidate.ToString
            End If
        Next

    End Sub

End Class
End Namespace
