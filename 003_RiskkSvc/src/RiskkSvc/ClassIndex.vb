' Builds and stores daily index series for configured special benchmarks, and maintains index
' baskets and manually uploaded index values. GenSpecialIndex and GenSpeicalIndexByBatch look up
' each benchmark's setup row and dispatch on the first letter of its index type to a calculator.
' The calculators are compounded rate (CalcInterestRateRtn), weighted sub-index returns
' (CalcWeightedIndex), simple-interest absolute return (CalcAbsoluteRtn) and a basket stored
' procedure (CalcIndexByIndexBasket). Each calculator seeds from the stored index row for the day
' before its range and appends one row per day from inception onward, starting at 10000. It saves
' the rows through the same typed table, so the order of calls matters: a later range continues
' from what an earlier call saved. GetIndexReturn reads stored series back as daily, month-end or
' whole-period returns.
Imports RiskkSvc.dsSDFRateRefTableAdapters
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassIndex

    ''' <summary>
    ''' Regenerates each benchmark listed in v_DT over the same start-to-end range, using the rate
    ''' held in its setup row. Benchmarks with no setup row are skipped silently. Each benchmark is
    ''' processed in its own transaction scope, so a failure part-way leaves earlier benchmarks
    ''' committed.
    ''' </summary>
    Public Sub GenSpecialIndex(v_DT As DataTable, v_dtStartDate As Date, v_dtEndDate As Date)
        Dim dtLastValDate As Date
        Dim dtBaseDate As Date
        Dim sIndexBenchmark As String

        Dim taIndexSetup As New BoDORDAVIOSpecialIndexSdfTableAdapter
        Dim dtIndexSetup As New dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable

        taIndexSetup.Connection = RiskkCommon.GetConnection

        For i = 0 To v_DT.Rows.Count - 1
            ' v_DT must carry a non-null qIndexBenchmark column; CStr throws on DBNull.
            sIndexBenchmark = CStr(v_DT(i).Item("qIndexBenchmark"))

            dtIndexSetup = taIndexSetup.GetDataByBenchmark(sIndexBenchmark)
            ' The day before the range is the seed date, so the calculators continue from the
            ' index value stored just before v_dtStartDate.
            dtBaseDate = DateAdd(DateInterval.Day, -1, v_dtStartDate)

            If dtIndexSetup.Rows.Count > 0 Then
                ' Only the first character picks the calculator family; the full type string is
                ' passed on where the exact variant matters (period count for "R", year-end rule
                ' for "A").
                Dim sType As String = Left(dtIndexSetup(0).qIndexType, 1)

                ' The delete below and the rows written by the called calculator share this scope,
                ' for connections that enlist in it. If any step throws, Complete is never reached
                ' and the scope rolls back the delete as well.
                Using scope As New TransactionScope

                    Dim dtIndexTrn As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
                    Dim taIndexTrn As New BoDORDAVIOIndexTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}

                    ' Existing rows in the range are removed first so the calculators' inserts do
                    ' not sit alongside old values for the same dates.
                    taIndexTrn.DeleteByBenchmarkNDate(sIndexBenchmark, v_dtStartDate, v_dtEndDate)

                    'generate indices for various index type
                    Select Case sType
                        Case "W"  'Weighted
                            CalcWeightedIndex(dtBaseDate, v_dtStartDate, v_dtEndDate, sIndexBenchmark, dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).SubIndexA,
                                          dtIndexSetup(0).RateA, dtIndexSetup(0).SubIndexB, dtIndexSetup(0).RateB, dtIndexSetup(0).SubIndexC, dtIndexSetup(0).RateC,
                                          dtIndexSetup(0).InceptionDate, dtIndexSetup(0).RoundDec)
                        Case "R"  'Daily interest - Compounding
                            CalcInterestRateRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                dtIndexSetup(0).RateA, v_dtStartDate, v_dtEndDate, dtIndexSetup(0).InceptionDate,
                                                dtBaseDate, dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec)
                        Case "A" 'Absolute Return
                            ' Trim is needed because the stored type may be space-padded. "AR-FYM"
                            ' passes True as the over-one-year flag and "AR-FYL" passes False;
                            ' both use the setup's FinancialYearEnd. Any other "A" type writes
                            ' nothing, but its delete above still commits.
                            Select Case Trim(dtIndexSetup(0).qIndexType)
                                Case "AR-FYM"
                                    CalcAbsoluteRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                dtIndexSetup(0).RateA, v_dtStartDate, v_dtEndDate, dtIndexSetup(0).InceptionDate,
                                                dtBaseDate, dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec, dtIndexSetup(0).FinancialYearEnd, True)
                                Case "AR-FYL"
                                    CalcAbsoluteRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                dtIndexSetup(0).RateA, v_dtStartDate, v_dtEndDate, dtIndexSetup(0).InceptionDate,
                                                dtBaseDate, dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec, dtIndexSetup(0).FinancialYearEnd, False)
                                Case "AR-CAL"
                                    ' Only the month and day of this constant are used
                                    ' (GetIndexFinYrEnd takes the year from the value date), so
                                    ' "AR-CAL" compounds at a fixed calendar year end.
                                    Dim dtFinYrEnd As Date = CDate("31-Dec-2011")
                                    CalcAbsoluteRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                dtIndexSetup(0).RateA, v_dtStartDate, v_dtEndDate, dtIndexSetup(0).InceptionDate,
                                                dtBaseDate, dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec, dtFinYrEnd, False)
                            End Select
                        Case "B"    'Based on Index Basket
                            CalcIndexByIndexBasket(v_dtStartDate, v_dtEndDate, sIndexBenchmark)
                    End Select
                    scope.Complete()
                End Using

            End If

        Next

        Dim dtUpload As New dsSDFRateRef.pBoDORDAVIOIndexTrnGetLastUploadDateDataTable
        Dim taUpload As New dsSDFRateRefTableAdapters.pBoDORDAVIOIndexTrnGetLastUploadDateTableAdapter With {.Connection = RiskkCommon.GetConnection}

        ' Runs the last-upload-date query once after every benchmark in v_DT has been processed.
        taUpload.GetData(g_dtDefaultDate)

    End Sub

    ''' <summary>
    ''' Batch form fed by a wide table: a Dates column, an optional ValueDate column, and one column
    ''' per benchmark whose cells are rates. Each dated cell sets the rate that applies from its
    ''' date until the day before the next dated cell. Only "R" and "A" setups are accepted. A
    ''' benchmark column without a setup row throws and stops the remaining columns.
    ''' </summary>
    Public Sub GenSpeicalIndexByBatch(v_DT As DataTable)
        Try
            Dim dtBaseDate As Date
            Dim dtLastValDate As Date
            Dim sIndexBenchmark As String

            Dim taIndexSetup As New BoDORDAVIOSpecialIndexSdfTableAdapter
            Dim dtIndexSetup As New dsSDFRateRef.BoDORDAVIOSpecialIndexSdfDataTable

            taIndexSetup.Connection = RiskkCommon.GetConnection

            Dim dtExtTable As New DataTable
            Dim dtWorkTable As New DataTable

            sIndexBenchmark = ""
            ' Every column except Dates and ValueDate is treated as a benchmark code.
            For j = 0 To v_DT.Columns.Count - 1
                If v_DT.Columns(j).ColumnName <> "Dates" And v_DT.Columns(j).ColumnName <> "ValueDate" Then
                    sIndexBenchmark = v_DT.Columns(j).ColumnName
                    dtIndexSetup = taIndexSetup.GetDataByBenchmark(sIndexBenchmark)

                    If dtIndexSetup.Rows.Count > 0 Then
                        Dim dtIndexTrn As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
                        Dim taIndexTrn As New BoDORDAVIOIndexTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}

                        dtWorkTable = New DataTable
                        dtExtTable = New DataTable

                        With v_DT
                            ' Brackets let benchmark codes containing spaces or symbols work in
                            ' the filter expression. Sorting by Dates is required because the
                            ' segment logic below reads the next row as the next rate change.
                            .DefaultView.RowFilter = "NOT [" & sIndexBenchmark & "] IS Null"
                            .DefaultView.Sort = "Dates ASC"
                            dtExtTable = .DefaultView.ToTable
                        End With

                        Dim iRowCount As Integer = dtExtTable.Rows.Count
                        Dim dtExtBaseDate As Date
                        Dim dtStartDate As Date
                        Dim dtEndDate As Date
                        Dim dtFinYrEnd As Date

                        ' The whole range is cleared once before any segment is written. Each
                        ' segment's calculation can then read the rows the previous segment has
                        ' just saved as its seed.
                        Dim sIndexType As String = Left(dtIndexSetup(0).qIndexType, 1)

                        'delete older data base on the extraction range
                        If sIndexType = "R" Or sIndexType = "A" Then
                            ' With a single row, the existing index rows for its date are deleted
                            ' before it is rewritten.
                            If iRowCount > 0 Then
                                dtEndDate = CDate(dtExtTable.Compute("MAX(Dates)", ""))
                                dtStartDate = CDate(dtExtTable.Compute("MIN(Dates)", ""))
                                taIndexTrn.DeleteByBenchmarkNDate(sIndexBenchmark, dtStartDate, dtEndDate)
                            End If

                            For k = 0 To iRowCount - 1
                                ' The seed date is the day before the segment starts, so each
                                ' segment compounds from the last value the prior segment wrote.
                                dtExtBaseDate = DateAdd(DateInterval.Day, -1, CDate(dtExtTable(k).Item("Dates")))

                                ' Example: cells dated day 1 (rate 3%) and day 10 (rate 3.5%) give
                                ' a segment from day 1 to day 9 at 3%. The last cell then covers
                                ' only day 10.
                                If k <> iRowCount - 1 Then
                                    dtStartDate = CDate(dtExtTable(k).Item("Dates"))

                                    dtEndDate = DateAdd(DateInterval.Day, -1, CDate(dtExtTable(k + 1).Item("Dates")))

                                    ' Duplicate dates would make the end the day before the start.
                                    ' Clamping gives a one-day segment instead of an empty loop.
                                    If dtEndDate < dtStartDate Then dtEndDate = dtStartDate
                                Else
                                    ' The last dated row has no successor, so its rate is applied
                                    ' to its own date only; later days are not generated here.
                                    dtStartDate = CDate(dtExtTable(k).Item("Dates"))
                                    dtEndDate = CDate(dtExtTable(k).Item("Dates"))
                                End If

                                Select Case sIndexType
                                    Case "R"
                                        ' The cell value replaces the setup's RateA, while
                                        ' BenchmarkPlus and rounding still come from the setup
                                        ' row.
                                        CalcInterestRateRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                                   CDbl(dtExtTable(k).Item(sIndexBenchmark)), dtStartDate, dtEndDate, dtIndexSetup(0).InceptionDate, dtExtBaseDate,
                                                                   dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec)
                                    Case "A"
                                        Select Case Trim(dtIndexSetup(0).qIndexType)
                                            Case "AR-FYM"
                                                CalcAbsoluteRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                                   CDbl(dtExtTable(k).Item(sIndexBenchmark)), dtStartDate, dtEndDate, dtIndexSetup(0).InceptionDate, dtExtBaseDate,
                                                                   dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec, dtIndexSetup(0).FinancialYearEnd, True)
                                            Case "AR-FYL"
                                                CalcAbsoluteRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                                   CDbl(dtExtTable(k).Item(sIndexBenchmark)), dtStartDate, dtEndDate, dtIndexSetup(0).InceptionDate, dtExtBaseDate,
                                                                   dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec, dtIndexSetup(0).FinancialYearEnd, False)
                                            Case "AR-CAL"
                                                dtFinYrEnd = CDate("31-Dec-2011")
                                                CalcAbsoluteRtn(dtIndexSetup(0).qIndexType, sIndexBenchmark, dtIndexSetup(0).SubIndexA,
                                                                   CDbl(dtExtTable(k).Item(sIndexBenchmark)), dtStartDate, dtEndDate, dtIndexSetup(0).InceptionDate, dtExtBaseDate,
                                                                   dtIndexSetup(0).BenchmarkPlus, dtIndexSetup(0).RoundDec, dtFinYrEnd, False)
                                        End Select

                                End Select
                            Next
                        Else
                            ' Reached for setups whose type starts with anything other than "R" or
                            ' "A", such as "W" or "B".
                            Throw New Exception("Becnhmark " & sIndexBenchmark & " is not a RATE benchmark type!")
                        End If
                    Else
                        Throw New Exception("Becnhmark " & sIndexBenchmark & " is not a RATE benchmark type!")
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#Region "INDEX GEN"

#Region "Calcuation of Rate Return"

    ''' <summary>
    ''' Builds a compounded rate index from v_dtStartDate to v_dtEndDate inclusive. It also writes
    ''' one sub-index rate row per generated day for v_sSubIndexA. The seed comes from the stored
    ''' index row returned for v_dtLastValDate. With no such row the last base is 0, so only a range
    ''' containing the inception date produces non-zero values.
    ''' </summary>
    Public Sub CalcInterestRateRtn(v_sIndexType As String, v_sIndex As String, v_sSubIndexA As String, v_dRate As Double,
                       v_dtStartDate As Date, v_dtEndDate As Date, v_dtIncDate As Date, v_dtLastValDate As Date, v_dBenchMarkplus As Double, v_iRoundDec As Integer)

        Dim iNumOfDays As Integer
        Dim sIncrem As Integer
        Dim dBase As Double
        Dim dtValDate As Date
        Dim iDayCount As Integer
        Dim iDayCount2 As Integer
        Dim iTotalDays As Integer = 365
        Dim dIRRate As Double
        Dim dtbasedate As Date
        Dim dLastBase As Double

        'get index setup based on benchmark and value date
        Dim DTSource As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim TA As New BoDORDAVIOIndexTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        ' DTSource both supplies the seed row and collects the new rows. Update later sends the
        ' added rows as inserts, while the fetched seed row is left unchanged.
        DTSource = TA.GetDataByMaxDate(v_dtLastValDate, v_sIndex)

        'delete previous Sub Index Rate record before applied the updated rate
        Dim DTSubIndRate As New dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnDataTable
        Dim TASubIndex As New BoDORDAVIOSpIndexIntRateTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        ' Old sub-index rate rows in the range are removed so each day ends up with the one rate
        ' written below.
        TASubIndex.DeleteByBenchmarkNDates(v_sSubIndexA, v_dtStartDate, v_dtEndDate)

        'initialize value
        dtValDate = v_dtLastValDate

        If DTSource.Rows.Count > 0 Then
            dLastBase = DTSource(0).Indices
            ' The seed's own date is kept so the first compounding step spans the real gap.
            ' Example: a seed three days before start gives an exponent based on 3 days, not 1.
            dtValDate = DTSource(0).ValueDate
        End If

        iNumOfDays = DateDiff(DateInterval.Day, v_dtStartDate, v_dtEndDate)

        Dim dtIndexR As dsSDFRateRef.BoDORDAVIOIndexTrnRow
        Dim dtSubIndexR As dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnRow
        'set interval based on index type setup
        Select Case v_sIndexType
            ' sIncrem is the number of compounding periods per year used in the formula below: 12,
            ' 4, 2 or 1. Unrecognised types get 0 and take the flat branch.
            Case "R30"
                sIncrem = 12
            Case "R90"
                sIncrem = 4
            Case "R180"
                sIncrem = 2
            Case "R365"
                sIncrem = 1
            Case Else
                sIncrem = 0
        End Select

        dIRRate = v_dRate
        ' The rate is recorded as dIRRate before the spread is added. Sub-index rows therefore
        ' store the raw rate, while compounding uses rate plus BenchmarkPlus.
        v_dRate = v_dRate + v_dBenchMarkplus

        'calculate new index based on the given base date
        For i = 0 To iNumOfDays
            dtIndexR = DTSource.NewBoDORDAVIOIndexTrnRow
            dtSubIndexR = DTSubIndRate.NewBoDORDAVIOSpIndexIntRateTrnRow
            dtbasedate = DateAdd(DateInterval.Day, i, v_dtStartDate)
            'get index value for the base date
            iDayCount = DateDiff(DateInterval.Day, dtValDate, dtbasedate)

            ' Days before the inception date are skipped entirely, so no index or rate rows exist
            ' for them.
            If dtbasedate <= v_dtEndDate And dtbasedate >= v_dtIncDate Then
                If dtbasedate = v_dtIncDate Then
                    ' The inception date always restarts the series at 10000, whatever seed was
                    ' loaded.
                    dBase = 10000
                    dLastBase = dBase
                    dtValDate = dtbasedate
                ElseIf sIncrem = 0 Then
                    dBase = dLastBase
                    dtValDate = dtbasedate
                Else
                    ' The year length is 366 when the year number is divisible by 4, otherwise
                    ' 365.
                    If Year(dtbasedate) Mod 4 <> 0 Then iTotalDays = 365 Else iTotalDays = 366
                    iDayCount2 = DateDiff(DateInterval.Day, dtValDate, dtbasedate)
                    ' Example: rate plus spread 4%, sIncrem 12, one day, 365-day year, last base
                    ' 10000. This gives 10000 × (1 + 0.04/12)^(12/365) ≈ 10001.0942 at 4 decimals.
                    ' Midpoint values round away from zero.
                    dBase = Math.Round(((1 + (v_dRate / sIncrem)) ^ ((sIncrem * iDayCount2) / iTotalDays)) * dLastBase, v_iRoundDec, MidpointRounding.AwayFromZero)

                    dLastBase = dBase
                    dtValDate = dtbasedate
                End If

                'save into index transaction here.
                dtIndexR.ValueDate = dtbasedate
                dtIndexR.qIndexBenchmark = v_sIndex
                dtIndexR.Indices = dBase
                dtIndexR.Weight = 0
                DTSource.Rows.Add(dtIndexR)

                'save Sub-Index Rate
                dtSubIndexR.ValueDate = dtbasedate
                dtSubIndexR.qIndexBenchmark = v_sSubIndexA
                dtSubIndexR.Rate = dIRRate
                DTSubIndRate.Rows.Add(dtSubIndexR)
            End If
        Next

        'commit changes to the database
        TA.Update(DTSource)
        ' Index rows are saved before sub-index rates, each in its own Update call on the
        ' adapter's own connection.
        TASubIndex.Update(DTSubIndRate)

    End Sub

#End Region

#Region "Cal Weighted Index"

    ''' <summary>
    ''' Builds an index that grows each day by the weighted sum of sub-index returns plus
    ''' BenchmarkPlus. Sub-index returns are queried for the period between the previous generated
    ''' date and the current one. Missing returns count as 0. An empty sub-index code instead counts
    ''' its return as 1, so its rate is added in full.
    ''' </summary>
    Public Sub CalcWeightedIndex(v_dtLastValDate As Date, v_dtStartDate As Date, v_dtEndDate As Date, v_sIndex As String,
                        v_dBenchmarkPlus As Double, v_sIndexA As String, v_dRateA As Double, v_sIndexB As String, v_dRateB As Double, v_sIndexC As String,
                        v_dRateC As Double, v_dtIncDate As Date, v_iRoundDec As Integer)
        Dim dAReturn As Double
        Dim dBReturn As Double
        Dim dCReturn As Double
        Dim dBase As Double
        Dim dtValDate As Date
        Dim dtBaseDate As Date


        Dim DTSource As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim TA As New BoDORDAVIOIndexTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}

        'initialize value
        dtValDate = v_dtLastValDate
        DTSource = TA.GetDataByMaxDate(v_dtLastValDate, v_sIndex)

        ' With no stored row for the seed date, dBase stays 0 and every product stays 0 until the
        ' inception date resets it to 10000.
        If DTSource.Rows.Count > 0 Then dBase = DTSource(0).Indices
        Dim iNumOfDays As Integer = DateDiff(DateInterval.Day, v_dtStartDate, v_dtEndDate)
        Dim dtIndexR As dsSDFRateRef.BoDORDAVIOIndexTrnRow
        Dim PA As New pBoDORDAVIOIndexTrnCalcIndexReturnTableAdapter
        Dim DTReturn As New dsSDFRateRef.pBoDORDAVIOIndexTrnCalcIndexReturnDataTable

        PA.Connection = RiskkCommon.GetConnection

        ' The first return period runs from the seed date passed in, not from the stored row's own
        ' date.
        dtBaseDate = v_dtLastValDate

        'calculate new index based on the given base date
        For i = 0 To iNumOfDays
            dtIndexR = DTSource.NewBoDORDAVIOIndexTrnRow
            dtValDate = DateAdd(DateInterval.Day, i, v_dtStartDate)

            If dtValDate <= v_dtEndDate And dtValDate >= v_dtIncDate Then
                If dtValDate = v_dtIncDate Then
                    dBase = 10000
                    dtBaseDate = dtValDate
                Else
                    'get each index return
                    DTReturn = PA.GetReturnByBenchMarkNDate(dtValDate, dtBaseDate, v_sIndexA)
                    If DTReturn.Rows.Count > 0 Then
                        dAReturn = DTReturn(0).IndexReturn
                    Else
                        dAReturn = 0
                    End If

                    If v_sIndexB = "" Then
                        dBReturn = 1
                    Else
                        DTReturn = PA.GetReturnByBenchMarkNDate(dtValDate, dtBaseDate, v_sIndexB)
                        If DTReturn.Rows.Count > 0 Then
                            dBReturn = DTReturn(0).IndexReturn
                        Else
                            dBReturn = 0
                        End If
                    End If

                    If v_sIndexC = "" Then
                        dCReturn = 1
                    Else
                        DTReturn = PA.GetReturnByBenchMarkNDate(dtValDate, dtBaseDate, v_sIndexC)
                        If DTReturn.Rows.Count > 0 Then
                            dCReturn = DTReturn(0).IndexReturn
                        Else
                            dCReturn = 0
                        End If
                    End If
                    ' Example: RateA 0.6 with return 1%, RateB 0.4 with return 2%, RateC 0, spread
                    ' 0, base 10000. This gives (1 + 0.006 + 0.008) × 10000 = 10140.
                    dBase = Math.Round(((1 + (v_dRateA * dAReturn) + (v_dRateB * dBReturn) + (v_dRateC * dCReturn) + v_dBenchmarkPlus) * dBase), v_iRoundDec, MidpointRounding.AwayFromZero)
                    dtBaseDate = dtValDate
                End If

                'save into index transaction here.
                dtIndexR.ValueDate = dtValDate
                dtIndexR.qIndexBenchmark = v_sIndex
                dtIndexR.Indices = dBase
                dtIndexR.Weight = 0
                DTSource.Rows.Add(dtIndexR)
            End If
        Next

        'commit changes to the database
        TA.Update(DTSource)

    End Sub


#End Region

#Region "AR-FYM AR-FYL AR-CAL"

    ''' <summary>
    ''' Builds a simple-interest index. Each day accrues principal × (rate + spread) × days ÷ period
    ''' length on top of the last value. The principal resets to the current index value at each
    ''' compounding date worked out by GetAbsReturnNoOfDays from the financial year end.
    ''' v_bOverOneYear selects whether a young series' first period may run past one year.
    ''' </summary>
    Public Sub CalcAbsoluteRtn(v_sIndexType As String, v_sIndex As String, v_sSubIndexA As String, v_dRate As Double,
                       v_dtStartDate As Date, v_dtEndDate As Date, v_dtIncDate As Date, v_dtLastValDate As Date, v_dBenchMarkplus As Double, v_iRoundDec As Integer, Optional v_dtFinYrEnd As Date = #12:00:00 AM#, Optional v_bOverOneYear As Boolean = False)
        Dim dBase As Double
        Dim dPrincipal As Double
        Dim dtValDate As Date
        Dim iDayCount2 As Integer
        Dim iTotalDays As Integer = 365
        Dim dIRRate As Double
        Dim dtbasedate As Date
        Dim dLastBase As Double
        Dim dtCompoundDate As Date
        Dim dtFinYearEnd As Date

        'get index setup based on benchmark and value date
        Dim DTSource As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim TA As New BoDORDAVIOIndexTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}
        DTSource = TA.GetDataByMaxDate(v_dtLastValDate, v_sIndex)

        Dim DTSubIndRate As New dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnDataTable
        Dim TASubIndex As New BoDORDAVIOSpIndexIntRateTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}

        'initialize value
        dtValDate = v_dtLastValDate

        ' As in the rate calculator, a stored seed supplies both the last value and its date.
        ' Without one the last value is 0 and the date is the seed date passed in.
        If DTSource.Rows.Count > 0 Then
            dLastBase = DTSource(0).Indices
            dtValDate = DTSource(0).ValueDate
        End If

        dIRRate = v_dRate
        ' dIRRate keeps the raw rate for the sub-index rows; accrual uses the rate plus
        ' BenchmarkPlus.
        v_dRate = v_dRate + v_dBenchMarkplus

        'get the last compounding, number of days and financial year end if IncDate is equal or lesser than the Compounding Date
        iTotalDays = GetAbsReturnNoOfDays(v_dtStartDate, v_dtFinYrEnd, v_dtIncDate, v_bOverOneYear, dtCompoundDate, dtFinYearEnd)

        ' If a year-end compounding date falls after the stored seed but before the requested
        ' start, generation restarts there. The loop then walks through that date and resets the
        ' principal on the following day.
        If dtCompoundDate > dtValDate And dtCompoundDate < v_dtStartDate Then v_dtStartDate = dtCompoundDate 'if compounding date is new then begins from compound date.
        TASubIndex.DeleteByBenchmarkNDates(v_sSubIndexA, v_dtStartDate, v_dtEndDate)

        ' Starting principal is the stored index at the compounding date, or 10000 when none is
        ' stored.
        dPrincipal = GetCompoundPricipal(dtCompoundDate, v_dtStartDate, v_sIndex)

        'calculate new index based on the given base date
        For i As Integer = 0 To DateDiff(DateInterval.Day, v_dtStartDate, v_dtEndDate)
            Dim dtIndexR As dsSDFRateRef.BoDORDAVIOIndexTrnRow = DTSource.NewBoDORDAVIOIndexTrnRow

            Dim dtSubIndexR As dsSDFRateRef.BoDORDAVIOSpIndexIntRateTrnRow = DTSubIndRate.NewBoDORDAVIOSpIndexIntRateTrnRow
            'get index value for the base date
            dtbasedate = DateAdd(DateInterval.Day, i, v_dtStartDate)

            ' Days before inception are skipped, and the inception date seeds 10000 as in the
            ' other calculators.
            If dtbasedate <= v_dtEndDate And dtbasedate >= v_dtIncDate Then
                If dtbasedate = v_dtIncDate Then
                    dBase = 10000
                    dLastBase = dBase
                    dtValDate = dtbasedate
                Else
                    'get the last compounding, number of days and financial year end by base date
                    iTotalDays = GetAbsReturnNoOfDays(dtbasedate, v_dtFinYrEnd, v_dtIncDate, v_bOverOneYear, dtCompoundDate, dtFinYearEnd)

                    'the last index value becomes the principal once the compounding date is reached
                    If dtCompoundDate = dtValDate Then dPrincipal = dLastBase

                    ' Normally one day. It is larger only on the first step after a seed row older
                    ' than the day before start.
                    iDayCount2 = DateDiff(DateInterval.Day, dtValDate, dtbasedate)
                    dBase = dPrincipal * v_dRate * iDayCount2 / iTotalDays + dLastBase
                    ' Example: principal 10000, rate plus spread 5%, one day, 365-day period gives
                    ' 10000 × 0.05 × 1 / 365 ≈ 1.3699 added to the last value. The rounded result
                    ' becomes both the stored index and the next day's last value.
                    dBase = Math.Round(dPrincipal * v_dRate * iDayCount2 / iTotalDays + dLastBase, v_iRoundDec, MidpointRounding.AwayFromZero)

                    dLastBase = dBase
                    dtValDate = dtbasedate
                End If

                dtIndexR.ValueDate = dtbasedate
                dtIndexR.qIndexBenchmark = v_sIndex
                dtIndexR.Indices = dBase
                dtIndexR.Weight = 0
                DTSource.Rows.Add(dtIndexR)

                dtSubIndexR.ValueDate = dtbasedate
                dtSubIndexR.qIndexBenchmark = v_sSubIndexA
                dtSubIndexR.Rate = dIRRate
                DTSubIndRate.Rows.Add(dtSubIndexR)
            End If
        Next

        'commit changes to the database
        TA.Update(DTSource)
        TASubIndex.Update(DTSubIndRate)

    End Sub


#End Region

#Region "General Absolute Return Functions"

    ''' <summary>
    ''' Returns the stored index for the benchmark found by GetDataByMaxDate at the compounding
    ''' date, or 10000 when no row comes back. 10000 matches the inception value used by the
    ''' calculators.
    ''' </summary>
    Private Function GetCompoundPricipal(v_dtCpdDate As Date, v_dtValDate As Date, v_sIndex As String) As Double
        Dim DT As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim TA As New BoDORDAVIOIndexTrnTableAdapter With {.Connection = RiskkCommon.GetConnection}

        DT = TA.GetDataByMaxDate(v_dtCpdDate, v_sIndex)
        If DT.Rows.Count > 0 Then
            Return DT(0).Indices
        Else
            Return 10000
        End If

    End Function

    ''' <summary>
    ''' Finds the financial year end on or after v_dtValDate, then shifts it by v_iYearRange years.
    ''' The year comes from the value date; only the month and day come from v_dtFinYrEnd. Example:
    ''' with a 30 June year end and a value date of 15 August in year Y, the same-year candidate is
    ''' earlier. The result is 30 June of Y+1, and a range of −1 gives 30 June of Y.
    ''' </summary>
    Private Function GetIndexFinYrEnd(v_dtFinYrEnd As Date, v_dtValDate As Date, Optional v_iYearRange As Integer = 0) As Date
        Dim iYearText As Integer
        Dim iMonthText As Integer
        Dim iDayText As Integer

        iYearText = DatePart(DateInterval.Year, v_dtValDate)
        iMonthText = DatePart(DateInterval.Month, v_dtFinYrEnd)
        iDayText = DatePart(DateInterval.Day, v_dtFinYrEnd)
        Dim dtValDate As Date = DateSerial(iYearText, iMonthText, iDayText)

        'if this year fin year end is less then impact date then we have to taken the next year financial year end.
        If dtValDate < v_dtValDate Then dtValDate = DateAdd(DateInterval.Year, 1, dtValDate)
        dtValDate = DateAdd(DateInterval.Year, v_iYearRange, dtValDate)

        Return dtValDate
    End Function

    ''' <summary>
    ''' Returns the period length used as the accrual denominator. Through the ByRef arguments it
    ''' also returns the compounding date that starts the period and the year end that closes it.
    ''' All four candidate year ends are relative to v_dtValDate.
    ''' </summary>
    Private Function GetAbsReturnNoOfDays(v_dtValDate As Date, v_dtFinYrEnd As Date, v_dtIncDate As Date, v_bOverOneYear As Boolean, ByRef r_dtCompoundDate As Date, ByRef r_dtFinYearEnd As Date) As Integer
        Dim CurrentFinYrEnd As Date = GetIndexFinYrEnd(v_dtFinYrEnd, v_dtValDate, 0)
        Dim LastFinYrEnd As Date = GetIndexFinYrEnd(v_dtFinYrEnd, v_dtValDate, -1)
        Dim LasttoLastFinYrEnd As Date = GetIndexFinYrEnd(v_dtFinYrEnd, v_dtValDate, -2)
        Dim NextFinYrEnd As Date = GetIndexFinYrEnd(v_dtFinYrEnd, v_dtValDate, 1)
        Dim iAbsRtnNoOfDays As Integer

        'This is a preparation of the dates required to calculate the number of days for abs. return index.
        'if the incoming date is lesser than the last year (last compound) then it uses the last compound date and last year financial year end to calculate.
        If LastFinYrEnd <= v_dtIncDate And Not v_bOverOneYear Then
            ' Example: inception 100 days before the current year end, and no earlier year end
            ' since inception. The period is those 100 days and inception is the compounding date,
            ' so the full rate accrues over that first part-year.
            iAbsRtnNoOfDays = DateDiff(DateInterval.Day, v_dtIncDate, CurrentFinYrEnd)
            r_dtCompoundDate = v_dtIncDate
            r_dtFinYearEnd = CurrentFinYrEnd
        ElseIf (LastFinYrEnd <= v_dtIncDate Or LasttoLastFinYrEnd <= v_dtIncDate) And v_bOverOneYear Then
            ' When inception is within 365 days of the current year end, the first period is
            ' stretched to the next year end. Otherwise it ends at the current year end.
            If DateDiff(DateInterval.Day, v_dtIncDate, CurrentFinYrEnd) <= 365 Then
                iAbsRtnNoOfDays = DateDiff(DateInterval.Day, v_dtIncDate, NextFinYrEnd)
                r_dtCompoundDate = v_dtIncDate
                r_dtFinYearEnd = NextFinYrEnd
            Else
                iAbsRtnNoOfDays = DateDiff(DateInterval.Day, v_dtIncDate, CurrentFinYrEnd)
                r_dtCompoundDate = v_dtIncDate
                r_dtFinYearEnd = CurrentFinYrEnd
            End If
        Else
            ' For series older than these windows, the period is the full year between the last
            ' and current year ends (365 or 366 days). Compounding happens at the last year end.
            iAbsRtnNoOfDays = DateDiff(DateInterval.Day, LastFinYrEnd, CurrentFinYrEnd)
            r_dtCompoundDate = LastFinYrEnd
            r_dtFinYearEnd = CurrentFinYrEnd
        End If

        Return iAbsRtnNoOfDays
    End Function

#End Region

#Region "Get Index by Index Basket(Based on constituents)"

    ''' <summary>
    ''' Runs the basket stored procedure for the range and benchmark, and relies on it to write the
    ''' index rows. Failure is reported through ErrFlag on the first returned row.
    ''' </summary>
    Private Sub CalcIndexByIndexBasket(v_dtStartDate As Date, v_dtEndDate As Date, v_sIndex As String)
        Dim DTBasket As New dsSDFRateRef.spGenIndexByIndexBasketDefDataTable
        Dim TABasket As New spGenIndexByIndexBasketDefTableAdapter With {.Connection = RiskkCommon.GetConnection()}

        ' With this flag, user errors raised by the procedure arrive as InfoMessage events instead
        ' of exceptions. ErrFlag is therefore the only failure signal checked.
        TABasket.Connection.FireInfoMessageEventOnUserErrors = True
        AddHandler TABasket.Connection.InfoMessage, AddressOf con_InfoMessage

        DTBasket = TABasket.GetData(v_dtStartDate, v_dtEndDate, v_sIndex, g_CompanyID)

        If DTBasket(0).ErrFlag = 1 Then
            Throw New Exception("Process aborted! Please check status.")
        End If

        RemoveHandler TABasket.Connection.InfoMessage, AddressOf con_InfoMessage

    End Sub

    ''' <summary>
    ''' Empty handler attached only so InfoMessage events have a subscriber while the basket
    ''' procedure runs.
    ''' </summary>
    Private Sub con_InfoMessage(ByVal Sender As Object, ByVal e As System.Data.SqlClient.SqlInfoMessageEventArgs)
        'for debugging purposes, you can capture messages and get them on the conection through this handler
    End Sub


#End Region

#End Region


#Region "Update Indices or Rate"

    ''' <summary>
    ''' Writes uploaded values from a wide table whose Dates column gives the date and whose other
    ''' columns, except ValueDate, are benchmark codes. "INDICES" upserts one index row per cell;
    ''' "RATE" has no action, and any other type does nothing.
    ''' </summary>
    Public Sub UpdateIndicesOrRate(v_DT As DataTable, v_sType As String)
        Select Case v_sType
            Case "INDICES"
                Dim TA As New BoDORDAVIOIndexTrnTableAdapter
                Dim DTIndices As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
                Dim DTUpdate As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
                Dim sIndices As String = ""

                TA.Connection = RiskkCommon.GetConnection

                For i = 0 To v_DT.Columns.Count - 1
                    If v_DT.Columns(i).ColumnName <> "Dates" And v_DT.Columns(i).ColumnName <> "ValueDate" Then
                        sIndices = v_DT.Columns(i).ColumnName
                        For n = 0 To v_DT.Rows.Count - 1
                            If Not IsDBNull(v_DT(n).Item(sIndices)) Then
                                ' Null and zero cells are both skipped, so an upload cannot set a
                                ' stored index to zero or remove it.
                                If CDbl(v_DT(n).Item(sIndices)) <> 0 Then
                                    ' An existing row for that date and benchmark is updated in
                                    ' place; otherwise a new row is added with weight 0.
                                    DTIndices = TA.GetDataByDate(CDate(v_DT(n).Item("Dates")), sIndices)
                                    If DTIndices.Rows.Count > 0 Then
                                        DTIndices(0).Indices = CDbl(v_DT(n).Item(sIndices))
                                    Else
                                        Dim DTIndicesNR As dsSDFRateRef.BoDORDAVIOIndexTrnRow = DTIndices.NewBoDORDAVIOIndexTrnRow
                                        DTIndicesNR.ValueDate = CDate(v_DT(n).Item("Dates"))
                                        DTIndicesNR.qIndexBenchmark = v_DT.Columns(i).ColumnName
                                        DTIndicesNR.Indices = CDbl(v_DT(n).Item(sIndices))
                                        DTIndicesNR.Weight = 0
                                        DTIndices.Rows.Add(DTIndicesNR)
                                    End If
                                    ' Each cell is saved immediately with its own Update. Without
                                    ' a transaction scope, an error part-way leaves earlier cells
                                    ' saved.
                                    TA.Update(DTIndices)
                                End If
                            End If
                        Next
                    End If
                Next
            Case "RATE"

        End Select


    End Sub

#End Region

    ''' <summary>
    ''' Returns a table of ValueDate, qIndexBenchmark and Return, starting with a zero-return row at
    ''' the base date. "D" gives the change between consecutive stored rows, "M" the change between
    ''' month ends plus a final stub to the end date, and "Y" one change from base to end. Other
    ''' type codes return only the base row.
    ''' </summary>
    Public Function GetIndexReturn(v_dtBaseDate As Date, v_dtEndDate As Date, v_sIndex As String, v_sReturnType As String) As DataTable
        Dim DT As New DataTable
        Dim dBigBase As Double
        Dim dBase As Double
        Dim dtmonth As Date
        Dim dReturn As Double

        Dim DTSource As New dsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        Dim TA As New BoDORDAVIOIndexTrnTableAdapter
        TA.Connection = RiskkCommon.GetConnection

        DTSource = TA.GetDataByDate(v_dtBaseDate, v_sIndex)

        DT.TableName = "IndexReturn"

        Dim dcValueDate As New DataColumn("ValueDate", GetType(Date))
        DT.Columns.Add(dcValueDate)

        Dim dcIndexBenchmark As New DataColumn("qIndexBenchmark", GetType(String))
        DT.Columns.Add(dcIndexBenchmark)

        Dim dcInrDate As New DataColumn("Return", GetType(Double))
        DT.Columns.Add(dcInrDate)

        ' A stored index on the exact base date is required; without it the method throws rather
        ' than returning an empty table.
        If DTSource.Rows.Count > 0 Then
            dBigBase = DTSource(0).Indices
            Dim DR As DataRow = DT.NewRow
            DR("ValueDate") = v_dtBaseDate
            DR("qIndexBenchmark") = v_sIndex
            DR("Return") = 0

            DT.Rows.Add(DR)

            Select Case v_sReturnType
                Case "D"
                    DTSource = TA.GetDataByDateRange(v_dtBaseDate, v_dtEndDate, v_sIndex)
                    ' Stops one short of the last row because each step pairs row i with row i+1.
                    ' Example: 10000 then 10100 gives 10100 / 10000 − 1 = 0.01, dated on the later
                    ' row.
                    For i = 0 To DTSource.Rows.Count - 2
                        dBigBase = DTSource(i).Indices
                        dBase = DTSource(i + 1).Indices
                        dReturn = dBase / dBigBase - 1
                        DR = DT.NewRow
                        DR("ValueDate") = DTSource(i + 1).ValueDate
                        DR("qIndexBenchmark") = v_sIndex
                        DR("Return") = dReturn
                        DT.Rows.Add(DR)
                    Next

                Case "M"

                    ' The first period runs from the base date to the month end of the base date's
                    ' own month.
                    dtmonth = GetMonthEnd(v_dtBaseDate, 0)

                    Do While dtmonth <= v_dtEndDate
                        DTSource = TA.GetDataByDate(dtmonth, v_sIndex)
                        ' A missing month end records a return of 0. dBase then keeps its previous
                        ' value, and that value becomes the base for the next month.
                        If DTSource.Rows.Count > 0 Then
                            dBase = DTSource(0).Indices
                            dReturn = dBase / dBigBase - 1
                        Else
                            dReturn = 0
                        End If

                        DR = DT.NewRow
                        DR("ValueDate") = dtmonth
                        DR("qIndexBenchmark") = v_sIndex
                        DR("Return") = dReturn
                        DT.Rows.Add(DR)
                        dBigBase = dBase
                        dtmonth = GetMonthEnd(dtmonth, 1)

                    Loop

                    ' After the loop, dtmonth is the first month end past the end date, so
                    ' stepping back one month gives the last month end written. If the end date is
                    ' that month end, no stub row is needed.
                    If v_dtEndDate = GetMonthEnd(dtmonth, -1) Then Return DT
                    'last month end
                    DTSource = TA.GetDataByDate(v_dtEndDate, v_sIndex)
                    If DTSource.Rows.Count > 0 Then
                        dBase = DTSource(0).Indices
                        dReturn = dBase / dBigBase - 1
                    Else
                        dReturn = 0
                    End If

                    DR = DT.NewRow
                    DR("ValueDate") = v_dtEndDate
                    DR("qIndexBenchmark") = v_sIndex
                    DR("Return") = dReturn
                    DT.Rows.Add(DR)

                Case "Y"

                    ' "Y" compares the end date directly with the base date value; a missing end
                    ' row gives 0.
                    DTSource = TA.GetDataByDate(v_dtEndDate, v_sIndex)
                    If DTSource.Rows.Count > 0 Then
                        dBase = DTSource(0).Indices
                        dReturn = dBase / dBigBase - 1
                    Else
                        dReturn = 0
                    End If

                    DR = DT.NewRow
                    DR("ValueDate") = v_dtEndDate
                    DR("qIndexBenchmark") = v_sIndex
                    DR("Return") = dReturn
                    DT.Rows.Add(DR)

            End Select
        Else
            Throw New Exception("No available data for Start Date selected.")
        End If
        Return DT
    End Function

    ''' <summary>
    ''' Goes to the first of the month, adds 1 + v_iMonth months and steps back one day. Example:
    ''' any day in March gives 31 March with 0 and 30 April with 1, and month-length differences are
    ''' handled.
    ''' </summary>
    Private Function GetMonthEnd(v_dtDate As Date, Optional v_iMonth As Integer = 0) As Date
        Dim date1 As Date

        date1 = New DateTime(v_dtDate.Year, v_dtDate.Month, 1)
        Return date1.AddMonths(1 + v_iMonth).AddDays(-1)

    End Function

    ''' <summary>
    ''' Replaces a basket definition in one transaction scope. For an existing basket, all rows for
    ''' the value date and benchmark are deleted first, then every row of v_DTInsert is inserted.
    ''' The insert rows' own ValueDate and qIndexBenchmark columns are used, not the method
    ''' arguments. The method returns True whenever it completes; errors surface as exceptions with
    ''' the scope left uncompleted.
    ''' </summary>
    Public Function SaveIndexBasket(v_DTInsert As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable, v_dtValueDate As Date, v_sIndexBenchmark As String, v_bNew As Boolean) As Boolean
        Dim DTIndexBasket As New dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfDataTable
        Dim TAIndexBasket As New BoDORDAVIOIndexBasketDefSdfTableAdapter

        TAIndexBasket.Connection = RiskkCommon.GetConnection

        Using scope As New TransactionScope
            If v_bNew = False Then
                DTIndexBasket = TAIndexBasket.GetDataByValueDateNIndex(v_dtValueDate, v_sIndexBenchmark)
                For Each DrBasket As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfRow In DTIndexBasket
                    DrBasket.Delete()
                Next
                ' The deletes are saved before any insert so new rows with the same keys do not
                ' collide with the old ones.
                TAIndexBasket.Update(DTIndexBasket)
            End If

            If v_DTInsert.Rows.Count > 0 Then
                For n = 0 To v_DTInsert.Rows.Count - 1
                    Dim DrBasket As dsSDFRateRef.BoDORDAVIOIndexBasketDefSdfRow = DTIndexBasket.NewBoDORDAVIOIndexBasketDefSdfRow
                    With DrBasket
                        .ValueDate = CDate(v_DTInsert(n).Item("ValueDate"))
                        .qIndexBenchmark = CStr(v_DTInsert(n).Item("qIndexBenchmark"))
                        .qStockCode = CStr(v_DTInsert(n).Item("qStockCode"))
                        .Weight = CDbl(v_DTInsert(n).Item("Weight"))
                        ' Sector columns must convert to Short, and every listed column must be
                        ' non-null in v_DTInsert or the conversions throw.
                        .qKLSESector = CShort(v_DTInsert(n).Item("qKLSESector"))
                        .qIntSector = CShort(v_DTInsert(n).Item("qIntSector"))
                        .KeyInDate = CDate(v_DTInsert(n).Item("KeyInDate"))
                        .KeyInBy = CStr(v_DTInsert(n).Item("KeyInBy"))
                    End With
                    DTIndexBasket.Rows.Add(DrBasket)
                    ' Update after each add sends only the newly added row, because rows already
                    ' saved were accepted on the previous call.
                    TAIndexBasket.Update(DTIndexBasket)
                Next
            End If
            scope.Complete()
        End Using

        Return True

    End Function


End Class
End Namespace
