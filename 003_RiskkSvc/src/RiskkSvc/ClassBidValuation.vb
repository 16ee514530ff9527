' Revalues bid-priced holdings at end of day. EodBidValuation fetches the holding rows for a cycle
' and looks up a price and exchange rates for each. It then recomputes market value from unit face
' value, price and rate, and writes the rate, valuation date, audit fields and diminution onto the
' matching master row. Daily runs update current masters using dates from the cycle's business
' calendar, while month-end runs update history masters at the passed date. BidRevaluation calls
' EodBidValuation once for daily runs, or repeatedly across a date range for other types,
' advancing with GetWeekDay.
Namespace RiskkSvc
Partial Friend Class ClassBidValuation
    Inherits ClassValuation

    ''' <summary>
    ''' Returns True once every holding row has been visited. If any priced row lacked a current
    ''' exchange rate, it instead sets r_strErrMesg and throws after the loop. r_strMesg ends as
    ''' either the last-available-price notice or the count of fetched rows.
    ''' </summary>
    Public Function EodBidValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, _
                                ByRef r_strMesg As String, ByRef r_strErrMesg As String, _
                                Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") As Boolean

        Const PROCEDURE_NAME As String = "EodBidValuation()"

        Dim v_dtmPrDate As Date, v_dtmCurrDate As Date, v_dtmPriceDate As Date
        Dim v_dblExchgRate As Double, v_dblPrevExchgRate As Double, v_dblPrice As Double
        Dim v_dblCost As Double, v_intPriceERateMethod As Integer
        Dim v_dblMktVal As Double, v_dblMktValueFC As Double, v_dblCostFC As Double
        Dim v_bFirstDetail As Boolean, v_bHasErr As Boolean = False, v_bHasWarn As Boolean = False
        Dim v_bDerivative As Boolean, v_bOverrideERate As Boolean
        Dim v_strMesg As String

        Dim v_clsMaster As New ClassMaster
        Dim v_eodHoldingTable As DsProGenBo.pvBoDORDAVIOPositionMstHstGetBidHoldingSelectDataTable
        Dim v_eodMasterTable As DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        Dim v_intRecNo As Integer
        Dim v_strStockCode As String = ""

        Dim v_dblUnitFV As Double

        ' Daily runs take the previous and current dates from the cycle's business calendar at
        ' offsets -1 and 0 but fetch holdings at v_dtmHstDate; month-end runs value at
        ' v_dtmHstDate and take the previous date from GetWeekDay with direction -1.
        Select Case v_intValuationType
            Case enmValuationType.VT_Daily ' Just Do Itself
                v_dtmPrDate = GetBoBizDate(v_intCycle, -1)
                v_dtmCurrDate = GetBoBizDate(v_intCycle, 0)
                v_eodHoldingTable = v_clsMaster.GetBidHolding(v_dtmHstDate, v_intCycle, o_strFundCode, o_strStockCode)
            Case enmValuationType.VT_Monthend ' Use Prev Month End to find Prev Monthend Price
                v_dtmPrDate = GetWeekDay(v_dtmHstDate, -1)
                v_dtmCurrDate = v_dtmHstDate
                v_eodHoldingTable = v_clsMaster.GetBidHolding(v_dtmCurrDate, v_intCycle, o_strFundCode, o_strStockCode)
            Case Else
                v_eodHoldingTable = v_clsMaster.GetBidHolding(v_dtmCurrDate, v_intCycle, o_strFundCode, o_strStockCode)
        End Select

        ' A row whose price lookup fails is skipped silently, with no master update, no message
        ' and no error flag.
        For v_intRecNo = 0 To v_eodHoldingTable.Rows.Count - 1
            Select Case v_intValuationType
                Case enmValuationType.VT_Daily
                    ' Only element 0 of the returned master table is updated, so the lookup by
                    ' fund, stock and master ID must yield at least one row.
                    v_eodMasterTable = v_clsMaster.GetCurrenctHolding(v_eodHoldingTable(v_intRecNo).qFundCode, v_eodHoldingTable(v_intRecNo).qStockCode, v_eodHoldingTable(v_intRecNo).qMasterID)
                Case enmValuationType.VT_Monthend
                    v_eodMasterTable = v_clsMaster.GetHistoryHolding(v_eodHoldingTable(v_intRecNo).qFundCode, v_eodHoldingTable(v_intRecNo).qStockCode, v_eodHoldingTable(v_intRecNo).qMasterID, v_dtmCurrDate)
                Case Else
                    v_eodMasterTable = v_clsMaster.GetHistoryHolding(v_eodHoldingTable(v_intRecNo).qFundCode, v_eodHoldingTable(v_intRecNo).qStockCode, v_eodHoldingTable(v_intRecNo).qMasterID, v_dtmCurrDate)
            End Select

            v_bFirstDetail = False
            v_bDerivative = False

            ' v_strStockCode holds the stock of the last written row, so messages are built only
            ' on the first row of each run of same-stock rows.
            If v_eodHoldingTable(v_intRecNo).qStockCode <> v_strStockCode Then
                v_bFirstDetail = True
                v_bDerivative = False
            End If

            v_dblMktValueFC = 0
            v_dblUnitFV = 0
            v_dblMktVal = 0
            v_dblPrevExchgRate = 0
            v_dblExchgRate = 0

            '22-05-2008 check exrate not exists
            v_dblExchgRate = GetExchgRate(v_dtmCurrDate, GetFundCurrency(v_eodHoldingTable(v_intRecNo).qFundCode), GetStockCurrency(v_eodHoldingTable(v_intRecNo).qStockCode), 1, "V", 0, "", "", GetFundFxSource(v_eodHoldingTable(v_intRecNo).qFundCode))
            v_dblPrevExchgRate = GetExchgRate(v_dtmPrDate, GetFundCurrency(v_eodHoldingTable(v_intRecNo).qFundCode), GetStockCurrency(v_eodHoldingTable(v_intRecNo).qStockCode), 1, "V", 0, "", "", GetFundFxSource(v_eodHoldingTable(v_intRecNo).qFundCode))

            v_dblMktVal = v_eodHoldingTable(v_intRecNo).MarketValueSC

            v_dblMktValueFC = v_eodHoldingTable(v_intRecNo).MarketValueFC

            v_dblCost = v_eodHoldingTable(v_intRecNo).CostSC
            v_dblCostFC = v_eodHoldingTable(v_intRecNo).CostFC

            v_dblUnitFV = v_eodHoldingTable(v_intRecNo).UnitFaceValue

            v_bOverrideERate = False

            v_intPriceERateMethod = GetSetting(g_CompanyID, "ValuationPriceERateMethod")

            ' 18-03-2021 Enhance Valuation Price
            If GetPriceSrc9(v_dtmCurrDate, v_eodHoldingTable(v_intRecNo).qStockCode, v_eodHoldingTable(v_intRecNo).qFundCode, v_intPriceERateMethod, v_dblPrice, v_dtmPriceDate, _
                            v_bOverrideERate, "") Then

                ' With the latest-available method an older price is accepted but raises the
                ' warning; a price dated the day before v_dtmCurrDate, for example, sets
                ' v_bHasWarn and, on the stock's first row, builds a note with that price date.
                If (v_intPriceERateMethod = enmPriceERateMethod.PEM_Latest_Date_Available) And v_dtmPriceDate < v_dtmCurrDate Then
                    v_bHasWarn = True
                    If v_bFirstDetail = True Then
                        v_strMesg = v_eodHoldingTable(v_intRecNo).qStockCode & ", Using Price Dated (" & Format(v_dtmPriceDate, "dd-MMM-yyyy") & ")"
                    End If
                End If

                ' A missing rate falls back to 1, which avoids dividing by zero below, and marks
                ' the run as failed once every holding is done.
                If v_dblExchgRate = 0 Then
                    v_bHasErr = True
                    If v_bFirstDetail Then
                        v_strMesg = v_eodHoldingTable(v_intRecNo).qStockCode & " has No Current Exchange Rate " & GetFundCurrency(v_eodHoldingTable(v_intRecNo).qFundCode) & " - " & GetStockCurrency(v_eodHoldingTable(v_intRecNo).qStockCode)
                    End If
                    v_dblExchgRate = 1
                End If

                ' A missing previous rate falls back to 1 with a note but, unlike the current
                ' rate, does not fail the run.
                If v_dblPrevExchgRate = 0 Then
                    If v_bFirstDetail Then
                        v_strMesg = v_eodHoldingTable(v_intRecNo).qStockCode & " has No History Exchange Rate " & GetFundCurrency(v_eodHoldingTable(v_intRecNo).qFundCode) & " - " & GetStockCurrency(v_eodHoldingTable(v_intRecNo).qStockCode)
                    End If
                    v_dblPrevExchgRate = 1
                End If
                ' update exrate

                v_eodMasterTable(0).ExchgRate = v_dblExchgRate

                v_eodMasterTable(0).MarketValueDate = v_dtmCurrDate
                v_eodMasterTable(0).KeyInDate = G_dtSysNow()
                v_eodMasterTable(0).KeyInBy = GetPrimaryIdentity()

                ' The two branches match except that the derivative case reuses the stored
                ' fund-currency value when a face value exists. Bonds are priced per 100 of face:
                ' face 1,000,000 at 98.5 with rate 1 gives 985,000, while a non-bond with face
                ' 1,000 at 2.5 and rate 0.5 gives 5,000.
                If v_bOverrideERate = True Then
                    If v_bDerivative And v_dblUnitFV <> 0 Then
                        v_dblMktVal = v_dblMktValueFC
                    ElseIf v_eodHoldingTable(v_intRecNo).qProductType = "BND" Then
                        v_dblMktVal = ((v_dblUnitFV * v_dblPrice) / v_dblExchgRate) / 100
                    Else
                        v_dblMktVal = ((v_dblUnitFV * v_dblPrice) / v_dblExchgRate)
                    End If
                Else
                    If v_eodHoldingTable(v_intRecNo).qProductType = "BND" Then
                        v_dblMktVal = ((v_dblUnitFV * v_dblPrice) / v_dblExchgRate) / 100
                    Else
                        v_dblMktVal = ((v_dblUnitFV * v_dblPrice) / v_dblExchgRate)
                    End If
                End If
                ' Diminution is the new value, rounded to cents with halves away from zero, minus
                ' MarketValueFC net of LastMarketValue and AccruedInterest: 985,000.004 rounds to
                ' 985,000.00, and with 990,000, 5,000 and 2,000 stored the result is 985,000 -
                ' 983,000 = 2,000.
                v_eodMasterTable(0).Diminution = CDec(System.Math.Round(v_dblMktVal, 2, MidpointRounding.AwayFromZero)) - (v_eodHoldingTable(v_intRecNo).MarketValueFC - v_eodHoldingTable(v_intRecNo).LastMarketValue - v_eodHoldingTable(v_intRecNo).AccruedInterest)

                ' Set only after a successful price lookup, so a skipped row does not take the
                ' first-row messages away from the next row of its stock.
                v_strStockCode = v_eodMasterTable(0).qStockCode
                ' Other valuation types compute values but save nothing.
                Select Case v_intValuationType
                    Case enmValuationType.VT_Daily

                        v_clsMaster.UpdateCurrentMaster(v_eodMasterTable)

                    Case enmValuationType.VT_Monthend

                        v_clsMaster.UpdateHistoryMaster(v_eodMasterTable)

                End Select
            End If

        Next

        ' r_strErrMesg is filled before the throw, so the caller's ByRef variable carries it even
        ' though no value is returned.
        If v_bHasErr = True Then
            r_strErrMesg = "Error Detected"
            Throw New Exception("Error Detected. Process Aborted!")
        End If

        If v_bHasWarn = True Then
            r_strMesg = "Using Last Available Price Date"
        Else
            r_strMesg = v_eodHoldingTable.Rows.Count & " Records processed during Bid Valuation"
        End If

        EodBidValuation = True
    End Function
    ''' <summary>
    ''' Returns True when no error message was reported; exceptions from EodBidValuation propagate.
    ''' For types other than daily, runs start at the date GetWeekDay gives for the day after
    ''' v_dtStartDate with direction -1, then step forward with GetWeekDay through v_dtEndDate
    ''' inclusive.
    ''' </summary>
    Public Function BidRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, _
                                   ByVal v_dtStartDate As DateTime, ByVal v_dtEndDate As DateTime, _
                                   Optional ByVal o_strFundCode As String = "", Optional ByVal o_strStockCode As String = "") As Boolean

        Dim v_strMesg As String = "", v_strErrMesg As String = ""
        Dim v_dtRunDate As DateTime

        If v_intValuationType = enmValuationType.VT_Daily Then
            v_dtRunDate = v_dtStartDate
            EodBidValuation(v_intCycle, enmValuationType.VT_Daily, v_dtRunDate, v_strMesg, v_strErrMesg, o_strFundCode, o_strStockCode)
        Else
            ' Find monthend
            v_dtRunDate = GetWeekDay(DateAdd(DateInterval.Day, 1, v_dtStartDate), -1)
            If v_dtRunDate = v_dtStartDate Then
                v_dtRunDate = v_dtStartDate
            End If

            While v_dtRunDate <= v_dtEndDate
                EodBidValuation(v_intCycle, v_intValuationType, v_dtRunDate, v_strMesg, v_strErrMesg, o_strFundCode, o_strStockCode)
                If v_strErrMesg <> "" Then ' Error Occur, need to withdraw mesg
                    Exit While
                End If
                v_dtRunDate = GetWeekDay(v_dtRunDate, enmWeekDaySearchDirection.SerachDirection_Forward)
            End While
        End If

        BidRevaluation = (v_strErrMesg = "")

    End Function

End Class
End Namespace
