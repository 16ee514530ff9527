' Holds three start-of-day routines that share the business date returned by
' RiskkUtility.GetBoBizDate for the given cycle and report back through ByRef message strings plus
' a Boolean result. ImportBndLabReXls reads a bond mark-to-market workbook and writes one source-1
' price row per stock, either as a new row or by overwriting the stored row when re-uploading a
' date. SodIRSFixing loads the current IRS holdings, works out the float-rate and second-leg
' figures for each derivative type, and hands each holding to ClassIRS.ExecuteIRSEvt.
' GenSpecialCshMaturity takes a caller-supplied table, looks up currency, FX rate and custodian
' for each row, and passes it to ClassCash.ExecuteCshModule as an ad hoc maturity.
Imports System.Data
Imports System.Data.OleDb
Imports System.Math
Imports System.ServiceModel
Imports ValmeLor

Imports DevExpress.Spreadsheet
Imports ValmeLor.RiskkUtility


Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' Each row is written to the database as soon as it is built. A date mismatch later in the
    ''' sheet returns False, but rows before it stay saved. Exceptions inside the Try return False
    ''' with the detail in r_sErrMesg.
    ''' </summary>
    Public Function ImportBndLabReXls(v_iCycle As Integer, v_sLocaNFile As String, v_iProcess As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ov_dtReUploadPriceDate As Date = Nothing) As Boolean
        Dim l_sStockCode, l_sFileNamePath As String

        Dim l_xlsWorkBk As New Workbook
        Dim l_iMax As Integer
        Dim l_dtBoBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle)
        Dim l_iLoop As Integer
        Dim l_iRecCount As Integer = 0
        Dim l_bReturn As Boolean = False
        ' Passing 1 Jan 1900 or omitting the date keeps the business date from the cycle; any other
        ' date replaces it.
        If ov_dtReUploadPriceDate <> Date.MinValue And ov_dtReUploadPriceDate <> "1-Jan-1900" Then
            l_dtBoBizDate = ov_dtReUploadPriceDate
        End If

        ' The folder is joined to a fixed file name, so a folder given as "C:\Feeds" gives
        ' "C:\Feeds\BondMTM.xlsx" and must not end with a backslash.
        l_sFileNamePath = v_sLocaNFile + "\BondMTM.xlsx"

        r_sMesg = ""
        If FileSystem.FileLen(l_sFileNamePath) < 0 Then
            r_sMesg = "Bond Price File does not exist. " & l_sFileNamePath
            Return l_bReturn
        End If

        l_xlsWorkBk.LoadDocument(l_sFileNamePath, DocumentFormat.Xlsx)
        ' Cell values are turned into text with ToString and parsed back with CType under the
        ' current culture, so the workbook is set to that same culture.
        l_xlsWorkBk.Options.Culture = System.Globalization.CultureInfo.CurrentCulture

        Try
            ' A COUNTA formula in the spare cell Z1 counts the filled cells of column B, header
            ' included. With a header and 5 bonds it yields 6, so the loop reads rows 2 to 6; the
            ' data rows must run without gaps from row 2.
            l_xlsWorkBk.Worksheets(0).Range("Z1").Formula = "=COUNTA(RANGE(B:B))"
            l_xlsWorkBk.Worksheets(0).Calculate()
            l_iMax = CType(l_xlsWorkBk.Worksheets(0).Range("Z1").Value.ToString, Integer)

            Dim l_dDirtyPriceFC, l_dYTM As Double

            Dim l_aaDORDAVIOPriceSdfDataTable As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim l_aaDORDAVIOPriceSdfDataTableBlank As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
            Dim l_aaDORDAVIOPriceSdfTA As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter

            l_aaDORDAVIOPriceSdfTA.Connection = GetConnection()
            ' The server time is taken once, so every row of one upload carries the same
            ' KeyInDate.
            Dim l_dServerTime As Date = G_dtSysNow()
            For l_iLoop = 2 To l_iMax

                ' Column layout: B is the stock code, D the MTM date, G the yield in percent and H
                ' the dirty price.
                l_sStockCode = ReadStockCode(l_xlsWorkBk.Worksheets(0).Range("B" & l_iLoop).Value.ToString)
                l_dDirtyPriceFC = CType(l_xlsWorkBk.Worksheets(0).Range("H" & l_iLoop).Value.ToString, Double)
                l_dYTM = CType(l_xlsWorkBk.Worksheets(0).Range("G" & l_iLoop).Value.ToString, Double)

                ' The date is checked before anything is written for this row, so a wrong date
                ' stops the upload at this row.
                If (CType(l_xlsWorkBk.Worksheets(0).Range("D" & l_iLoop).Value.ToString, Date) <> l_dtBoBizDate) Then
                    r_sMesg = "0|Abort! MTM Date not equal to Business Date"
                    Return l_bReturn
                End If

                Dim l_aaDORDAVIOPriceSdfRow As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                ' On a normal run the business date differs from the optional date (it was omitted
                ' or 1 Jan 1900), so a new row is always added. On a re-upload the two are equal,
                ' and the stored source-1 row for that date and stock is fetched and overwritten,
                ' or created if absent.
                If l_dtBoBizDate <> ov_dtReUploadPriceDate Then
                    l_aaDORDAVIOPriceSdfRow = l_aaDORDAVIOPriceSdfDataTable.NewaaDORDAVIOPriceSdfRow
                Else
                    l_aaDORDAVIOPriceSdfDataTable = l_aaDORDAVIOPriceSdfTA.GetDataByDateCodeSource(l_dtBoBizDate, l_sStockCode, 1) 'label is SN
                    If l_aaDORDAVIOPriceSdfDataTable.Rows.Count = 0 Then
                        l_aaDORDAVIOPriceSdfRow = l_aaDORDAVIOPriceSdfDataTable.NewaaDORDAVIOPriceSdfRow
                    Else
                        l_aaDORDAVIOPriceSdfRow = l_aaDORDAVIOPriceSdfDataTable.Item(0)
                    End If
                End If
                l_aaDORDAVIOPriceSdfRow.PriceDate = l_dtBoBizDate
                l_aaDORDAVIOPriceSdfRow.qStockCode = l_sStockCode
                l_aaDORDAVIOPriceSdfRow.Source = 1
                l_aaDORDAVIOPriceSdfRow.Del = 0
                ' The sheet holds yield as a percentage and the table holds it as a fraction, so
                ' 4.25 is stored as 0.0425, rounded to 9 decimals.
                l_aaDORDAVIOPriceSdfRow.YTM = Round(l_dYTM / 100, 9)
                l_aaDORDAVIOPriceSdfRow.Sequence = 0
                l_aaDORDAVIOPriceSdfRow.Price = Round(l_dDirtyPriceFC, 9)
                l_aaDORDAVIOPriceSdfRow.KeyInDate = l_dServerTime
                l_aaDORDAVIOPriceSdfRow.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                l_aaDORDAVIOPriceSdfRow.Table.Rows.Add(l_aaDORDAVIOPriceSdfRow)
                ' The update is made per row rather than once after the loop, which is why earlier
                ' rows survive a later abort.
                l_aaDORDAVIOPriceSdfTA.Update(l_aaDORDAVIOPriceSdfRow)
                l_iRecCount = l_iRecCount + 1
            Next
            r_sMesg = CType(l_iRecCount, String) & " Record Uploaded"
            l_bReturn = True

        Catch ex As Exception
            r_sErrMesg = ex.Message
            ' The user-facing message carries only the file path and a hint; the exception text
            ' goes to r_sErrMesg.
            r_sMesg = "Error : " & l_sFileNamePath + " The error is normally due to the data in the file. Please check on the data of the file or redownload the file and try again."
        End Try

        Return l_bReturn
    End Function

    ''' <summary>
    ''' There is no Try here. A missing country or benchmark rate throws straight to the caller,
    ''' after earlier holdings have already been sent to ExecuteIRSEvt, and True is returned only
    ''' when every holding is processed.
    ''' </summary>
    Public Function SodIRSFixing(v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean

        Dim l_IRSHoldings As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockTableAdapter
        l_IRSHoldings.Connection = GetConnection()
        Dim l_dtIRSHoldings As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Dim l_classIRS As New ClassIRS

        Dim l_dSecondPrice, l_dFixingRate, l_dFloatRatePerc, l_dSecondYTM As Double
        Dim l_dtStartDate, l_dtEndDate As Date
        Dim l_sCountryCode As String
        Dim l_sExRateType As String = ""

        Dim l_dtBoBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle)
        ' This flag is never changed, so the tenth argument of ExecuteIRSEvt is the period end
        ' date for every type except "2", which gets the business date.
        Dim l_bInterestFixing As Boolean = True

        ' The three text filters are passed "%%" while the company, business date and cycle narrow
        ' the holdings.
        l_dtIRSHoldings = l_IRSHoldings.GetFixingCurrentIRSHolding(g_CompanyID, l_dtBoBizDate, "%%", "%%", "%%", v_iCycle)

        For l_i As Integer = 0 To l_dtIRSHoldings.Rows.Count - 1
            With l_dtIRSHoldings.Item(l_i)
                l_sCountryCode = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOSecuritySdf", "qStockCode", .qStockCode, "")
                ' A country ID of "0" or empty is treated as missing and stops the whole run.
                If l_sCountryCode = "0" Or l_sCountryCode = "" Then
                    Throw New Exception("Unable to get country ID for stock " + .qStockCode)
                End If
                ' The period end is the business date plus 12 / Frequency months, rolled by
                ' WorkDay with offset 0 on the stock's country calendar. Frequency 4 gives 3
                ' months and frequency 2 gives 6.
                l_dtEndDate = RiskkUtility.WorkDay(DateAdd(DateInterval.Month, 12 / .Frequency, l_dtBoBizDate), 0, l_sCountryCode)

                ' These variables live outside the loop. A type that does not set the float rate,
                ' the second price or the second YTM passes on the values left by the previous
                ' holding, which are zero for the first holding. A type not listed here also keeps
                ' the previous rate-type code.
                Select Case .DerType
                    Case "1", "2"
                        ' Types 1 and 2 take the FloatIndex benchmark rate for the business date
                        ' and use rate type "II". A zero rate counts as a missing fixing.
                        l_dFloatRatePerc = CDbl(RiskkUtility.GetDesc("Rate", "aaDORDAVIORateBenchmarkSdf", "qBenchmarkCode", .FloatIndex, " And qDate = '" & l_dtBoBizDate & "'"))
                        If l_dFloatRatePerc = 0 Then
                            Throw New Exception("IRS Fixing: Master ID " + .qMasterID + vbNewLine + Format(l_dtBoBizDate, "dd-MMM-yyyy") + ": Float Rate for Benchmark " + .FloatIndex + " not found!")
                        End If
                        l_sExRateType = "II"

                    Case "3"
                        ' Type 3 takes both second-leg values from the holding itself; types 3 to
                        ' 6 all use rate type "XI".
                        l_dSecondPrice = .fRefPrice
                        l_dSecondYTM = .PurchaseYTM
                        l_sExRateType = "XI"

                    Case "4"
                        l_dSecondPrice = .fRefPrice
                        ' Type 4 keeps the reference price and fixes the second yield from the
                        ' SecFloatIndex benchmark.
                        l_dSecondYTM = CDbl(RiskkUtility.GetDesc("Rate", "aaDORDAVIORateBenchmarkSdf", "qBenchmarkCode", .SecFloatIndex, " And qDate = '" & l_dtBoBizDate & "'"))
                        If l_dSecondYTM = 0 Then
                            Throw New Exception("IRS Fixing: Master ID " + .qMasterID + vbNewLine + Format(l_dtBoBizDate, "dd-MMM-yyyy") + ": Float Rate for Benchmark " + .SecFloatIndex + " not found!")
                        End If
                        l_sExRateType = "XI"

                    Case "5"
                        ' Type 5 fixes the second price from the FloatIndex benchmark and keeps
                        ' the purchase yield.
                        l_dSecondPrice = CDbl(RiskkUtility.GetDesc("Rate", "aaDORDAVIORateBenchmarkSdf", "qBenchmarkCode", .FloatIndex, " And qDate = '" & l_dtBoBizDate & "'"))
                        If l_dSecondPrice = 0 Then
                            Throw New Exception("IRS Fixing: Master ID " + .qMasterID + vbNewLine + Format(l_dtBoBizDate, "dd-MMM-yyyy") + ": Float Rate for Benchmark " + .FloatIndex + " not found!")
                        End If
                        l_dSecondYTM = .PurchaseYTM
                        l_sExRateType = "XI"

                    Case "6"
                        ' Type 6 fixes both second-leg values from benchmarks, FloatIndex for the
                        ' price and SecFloatIndex for the yield.
                        l_dSecondPrice = CDbl(RiskkUtility.GetDesc("Rate", "aaDORDAVIORateBenchmarkSdf", "qBenchmarkCode", .FloatIndex, " And qDate = '" & l_dtBoBizDate & "'"))
                        If l_dSecondPrice = 0 Then
                            Throw New Exception("IRS Fixing: Master ID " + .qMasterID + vbNewLine + Format(l_dtBoBizDate, "dd-MMM-yyyy") + ": Float Rate for Benchmark " + .FloatIndex + " not found!")
                        End If
                        l_dSecondYTM = CDbl(RiskkUtility.GetDesc("Rate", "aaDORDAVIORateBenchmarkSdf", "qBenchmarkCode", .SecFloatIndex, " And qDate = '" & l_dtBoBizDate & "'"))
                        If l_dSecondYTM = 0 Then
                            Throw New Exception("IRS Fixing: Master ID " + .qMasterID + vbNewLine + Format(l_dtBoBizDate, "dd-MMM-yyyy") + ": Float Rate for Benchmark " + .SecFloatIndex + " not found!")
                        End If
                        l_sExRateType = "XI"

                End Select

                ' The business date fills all three event-date slots. The period end is passed
                ' both as the end date and, for types other than "2", as the tenth argument. "SOD
                ' IRS Fixing" is the remark recorded with the event.
                l_classIRS.ExecuteIRSEvt(.DerType, "", .ParcelID, .qFundCode, .qStockCode, l_sExRateType, l_dtBoBizDate, l_dtBoBizDate, l_dtBoBizDate,
                                         IIf(l_bInterestFixing And .DerType <> "2", l_dtEndDate, l_dtBoBizDate), .MaturityDate, l_dtBoBizDate, l_dtEndDate, .PurchaseDate, .UnitFaceValue, 0, 0, 0, 0, 0,
                                         "", "", .WSPrice, .FixedRate, 0, .DayCountBasis, .Frequency, .FloatIndex, l_dFloatRatePerc, .ValueYTM, "SOD IRS Fixing", .qMasterID, .ValCode,
                                          .SecondPrincipal, l_dSecondPrice, l_dSecondYTM, .fRefPrice, .PurchaseYTM, .FloatIndex, .SecFloatIndex, "", "", .SwapExRate, True, False, True)

            End With
        Next

        ' The count reported is the number of holdings fetched, which equals the number processed
        ' only because any failure throws before this line.
        r_sMesg = "100% Completed - " & l_dtIRSHoldings.Rows.Count & " Record processed during IRS Fixing"
        Return True

    End Function

    ''' <summary>
    ''' Each row of CShDT must carry the columns read below, such as qStockCode, qFundCode,
    ''' qMasterID, the dates, the cost and value figures, ParcelID, qBankAccNo, AccruedInterest and
    ''' CshMstAccruedValuation. There is no Try, so a failure on any row throws to the caller after
    ''' earlier rows were executed.
    ''' </summary>
    Public Function GenSpecialCshMaturity(ByRef r_sMsg As String, ByRef r_sErrMsg As String, CShDT As DataTable, v_iCycle As Integer) As Boolean

        Dim l_dtBoBizDate As Date = RiskkUtility.GetBoBizDate(v_iCycle)
        Dim l_sCountryID, l_sCustCode As String
        Dim l_iCount As Integer = 0
        Dim l_ClassCash As New ClassCash
        Dim l_decForexRate As Decimal
        l_decForexRate = 0
        Dim l_sStockFundCode As String = ""
        Dim l_sFundCurrency As String = ""
        Dim l_sStockCurrency = ""
        Dim l_dtServerTime As Date = RiskkUtility.G_dtSysNow()


        For l_iLoop As Integer = 0 To CShDT.Rows.Count - 1

            ' The stock fund code is the first character of the stock code followed by "M", so
            ' "D123" gives "DM".
            l_sStockFundCode = Left(CShDT(l_iLoop)("qStockCode"), 1) + "M"
            l_sFundCurrency = RiskkUtility.GetFundCurrency(CShDT(l_iLoop)("qFundCode"))
            l_sStockCurrency = RiskkUtility.GetStockCurrency(CShDT(l_iLoop)("qStockCode"))
            ' The rate is from the fund currency to the stock currency on the business date, using
            ' the fund's own FX source. r_sMsg and r_sErrMsg are handed to this call, and r_sMsg
            ' is set again after the loop.
            l_decForexRate = RiskkUtility.GetExchgRate(l_dtBoBizDate, l_sFundCurrency, l_sStockCurrency, 1, "T", 3, r_sMsg, r_sErrMsg, RiskkUtility.GetFundFxSource(CShDT(l_iLoop)("qFundCode")))
            l_sCountryID = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", l_sStockCurrency, "")
            ' The custodian is the one for this fund in the stock currency's country. Single
            ' quotes in the country ID are doubled because it is placed inside a quoted filter
            ' string.
            l_sCustCode = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", CShDT(l_iLoop)("qFundCode"), " And qCountryID ='" & Replace(l_sCountryID, "'", "''") & "'")

            ' The maturity date fills all three date slots after the purchase date, and the unit
            ' face value is passed twice. "Adhoc Maturity" is the remark recorded with each cash
            ' entry.
            l_ClassCash.ExecuteCshModule(False, CShDT(l_iLoop)("qMasterID") _
                                         , l_sStockFundCode _
                                         , CShDT(l_iLoop)("qFundCode"), CShDT(l_iLoop)("qStockCode") _
                                         , CDate(CShDT(l_iLoop)("PurchaseDate")) _
                                         , CDate(CShDT(l_iLoop)("MaturityDate")) _
                                         , CDate(CShDT(l_iLoop)("MaturityDate")) _
                                         , CDate(CShDT(l_iLoop)("MaturityDate")) _
                                         , CDate(CShDT(l_iLoop)("AccDate")) _
                                         , CShDT(l_iLoop)("qCPCode") _
                                         , l_sStockCurrency _
                                         , CDbl(l_decForexRate) _
                                         , CDbl(CShDT(l_iLoop)("PurchaseYTM")) _
                                                , CDbl(CShDT(l_iLoop)("UnitFaceValue")) _
                                                , CDbl(CShDT(l_iLoop)("CostSC")) _
                                                , CDbl(CShDT(l_iLoop)("CostFC")) _
                                               , CDbl(CShDT(l_iLoop)("UnitFaceValue")) _
                                               , CDbl(CShDT(l_iLoop)("MarketValueFC")) _
                                               , l_sCustCode, l_dtServerTime _
                                               , ServiceSecurityContext.Current.PrimaryIdentity.Name, CShDT(l_iLoop)("ParcelID") _
                                                , CShDT(l_iLoop)("qBankAccNo") _
                                                , 0, "Adhoc Maturity", True _
                                                , CDbl(CShDT(l_iLoop)("AccruedInterest")), 0 _
                                                , True, False, CInt(CShDT(l_iLoop)("CshMstAccruedValuation")), "", Nothing, 0, "")
            l_iCount += 1
        Next
        ' The message reports how many rows reached ExecuteCshModule, which is every row of CShDT
        ' when the loop finishes.
        r_sMsg = CType(l_iCount, String) & " Records processed during Cash Maturity."

        Return True

    End Function

End Class
End Namespace
