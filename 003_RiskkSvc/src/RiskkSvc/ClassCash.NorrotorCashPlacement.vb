' Posts uploaded cash placement, maturity and foreign-account rows into the cash position tables
' inside one ambient transaction. NorrotorCashPlacementProcessing takes three caller-owned
' DataTables and works through them in a fixed order. Selected placement rows become
' FoCshPositionTrn inserts or UpliftMM restores. Settlement rows go first through
' NorrotorCashMaturityProcessing, then become maturity inserts unless a placement row already
' accounts for them. Foreign rows reverse, settle or recreate back-office cash events, and each
' handled row gets a Process status written back into the caller's table. Funds touched by
' reversals or recreations have their trial balance and NAV rolled forward from the earliest
' affected trade date before the transaction completes.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Transactions
Imports RiskkSvc.DsProCshFo
Imports RiskkSvc.DsProCshFoTableAdapters

Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

    ''' <summary>
    ''' Any of the three tables may be Nothing or empty, and its pass is then skipped. The passes
    ''' run independently, except that maturity rows are matched against the placement table. The
    ''' counters are only ever added to, never reset, so the caller sets their starting values.
    ''' v_sErrMsg collects one line per skipped foreign row.
    ''' </summary>
    Sub NorrotorCashPlacementProcessing(ByRef v_sDT As DataTable, ByRef v_sDTSettle As DataTable, ByRef v_sDTForeign As DataTable, ByRef v_sErrMsg As String, ByRef numDonePlacement As Integer, ByRef numDoneSettle As Integer, ByRef numDoneForeign As Integer)
        ' The 15-minute timeout covers the whole scope below. Every write in all three passes,
        ' plus the roll-forwards at the end, must finish within it or the transaction is not
        ' committed.
        Dim myTransOption As New System.Transactions.TransactionOptions
        With myTransOption
            .Timeout = New TimeSpan(0, 15, 0)
        End With
        ' Required joins a caller's ambient transaction if there is one and otherwise starts one.
        ' Nothing commits before Complete at the end, so an exception in a later pass also undoes
        ' earlier passes' work on connections enlisted in this transaction.
        Using scope1 As New System.Transactions.TransactionScope(TransactionScopeOption.Required, myTransOption)
            If v_sDT IsNot Nothing Then
                If v_sDT.Rows.Count > 0 Then
                    ' Before any new placement is written, every FoCshPositionTrn row returned by
                    ' GetData is set to Uploaded = "C" and saved. This happens only when the
                    ' placement table has rows, and it touches only rows that existed before the
                    ' inserts below.
                    Dim qrFoCshPositionTrn As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                    qrFoCshPositionTrn.Connection = FendarenCommon.GetConnection()
                    Dim dtFoCshPositionTrn As New FoCshPositionTrnDataTable
                    dtFoCshPositionTrn = qrFoCshPositionTrn.GetData
                    If dtFoCshPositionTrn.Rows.Count > 0 Then
                        For Each rowFoCshPositionTrn As FoCshPositionTrnRow In dtFoCshPositionTrn.Rows
                            rowFoCshPositionTrn.Uploaded = "C"
                        Next
                        qrFoCshPositionTrn.Update(dtFoCshPositionTrn)
                    End If

                    ' Rows are typed Object, so every row.Item access and comparison is
                    ' late-bound, and a missing column shows up only at run time.
                    For Each row As Object In v_sDT.Rows
                        ' Unselected rows are left untouched: no Process value and no count.
                        If row.Item("Select") = True Then
                            ' This runs for every selected row before the flag is examined, so it
                            ' also runs for X rows, for unlisted flags and for U/I rows that go on
                            ' to fail.
                            AutoGenerateCpCodeStockCode(row.Item("qCPCode"), row.Item("qCurrencyCode"))
                            Select Case row.Item("Flag")
                                Case "M"
                                    ' M writes an RM row in which the two arguments after
                                    ' MaturityPrinciple and the two after the currency are all 0.
                                    ' Only the maturity principal and profit carry amounts.
                                    Dim qrFoCshPositionTrnM As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                                    qrFoCshPositionTrnM.Connection = FendarenCommon.GetConnection()
                                    Dim dtTradeDate As Date
                                    ' GetWeekDay with offset 0 derives the date passed fourth
                                    ' among the insert's dates. TradeDate itself is still passed
                                    ' unchanged as the first date.
                                    dtTradeDate = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                                    Dim exchgRate As Double = 0
                                    Dim exchgSource As Integer = 0
                                    ' The fund's qCPCode from aaDORDAVIOFundSdf goes into the insert.
                                    ' FXSource from the same fund row selects the rate source.
                                    Dim exchgSourceCode As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgSource = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    ' The rate runs from the fund's currency to the currency of
                                    ' the three-part stock code built from the row. For example,
                                    ' currency USD and CP code ABC give RPF*USD*ABC.
                                    ' AutoGenerateCpCodeStockCode was called with the same
                                    ' currency and CP code above, before this lookup.
                                    exchgRate = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSource)
                                    ' RiskkRunNo is called once per insert, so each row gets its
                                    ' own CSH run number. InterestRate goes through ToString and
                                    ' CDbl before rounding to 6 places, so 3.1234567 becomes
                                    ' 3.123457. Both the create and change slots get G_dtSysNow
                                    ' and the caller's WCF identity name, which requires a current
                                    ' ServiceSecurityContext.
                                    qrFoCshPositionTrnM.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RM", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), row.Item("MaturityPrinciple"), 0, 0, row.Item("qCurrencyCode"), 0, 0, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDate, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRate, exchgSourceCode, 0, "F", "MF", "", "N/A", 0, row.Item("Tenor"), "", row.Item("MaturityProfit"), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                    ' Process is written back into the caller's table, and
                                    ' numDonePlacement counts only rows that reach Done.
                                    row.Item("Process") = "Done"
                                    numDonePlacement += 1

                                ' N, R and P all insert an RP row. UnitFaceValue goes in the two
                                ' slots after the principal and its negative in the two slots
                                ' after the currency. The three flags differ only in the value
                                ' after "N/A": 0 for N, 2 for R and 1 for P.
                                Case "N"
                                    Dim qrFoCshPositionTrnN As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                                    qrFoCshPositionTrnN.Connection = FendarenCommon.GetConnection()
                                    Dim dtTradeDateN As Date
                                    dtTradeDateN = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                                    Dim exchgRateN As Double = 0
                                    Dim exchgSourceN As Integer = 0
                                    Dim exchgSourceCodeN As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgSourceN = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgRateN = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSourceN)
                                    ' Negation is done on the late-bound value. A UnitFaceValue of
                                    ' 500000 is written as 500000, 500000, -500000 and -500000.
                                    qrFoCshPositionTrnN.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RP", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), row.Item("MaturityPrinciple"), row.Item("UnitFaceValue"), row.Item("UnitFaceValue"), row.Item("qCurrencyCode"), row.Item("UnitFaceValue") * -1, row.Item("UnitFaceValue") * -1, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDateN, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRateN, exchgSourceCodeN, 0, "F", "MF", "", "N/A", 0, row.Item("Tenor"), "", row.Item("MaturityProfit"), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                    row.Item("Process") = "Done"
                                    numDonePlacement += 1

                                Case "R"
                                    Dim qrFoCshPositionTrnR As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                                    qrFoCshPositionTrnR.Connection = FendarenCommon.GetConnection()
                                    Dim dtTradeDateR As Date
                                    dtTradeDateR = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                                    Dim exchgRateR As Double = 0
                                    Dim exchgSourceR As Integer = 0
                                    Dim exchgSourceCodeR As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgSourceR = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgRateR = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSourceR)
                                    qrFoCshPositionTrnR.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RP", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), row.Item("MaturityPrinciple"), row.Item("UnitFaceValue"), row.Item("UnitFaceValue"), row.Item("qCurrencyCode"), row.Item("UnitFaceValue") * -1, row.Item("UnitFaceValue") * -1, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDateR, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRateR, exchgSourceCodeR, 0, "F", "MF", "", "N/A", 2, row.Item("Tenor"), "", row.Item("MaturityProfit"), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                    row.Item("Process") = "Done"
                                    numDonePlacement += 1

                                Case "P"
                                    Dim qrFoCshPositionTrnP As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                                    qrFoCshPositionTrnP.Connection = FendarenCommon.GetConnection()
                                    Dim dtTradeDateP As Date
                                    dtTradeDateP = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                                    Dim exchgRateP As Double = 0
                                    Dim exchgSourceP As Integer = 0
                                    Dim exchgSourceCodeP As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgSourceP = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgRateP = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSourceP)
                                    qrFoCshPositionTrnP.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RP", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), row.Item("MaturityPrinciple"), row.Item("UnitFaceValue"), row.Item("UnitFaceValue"), row.Item("qCurrencyCode"), row.Item("UnitFaceValue") * -1, row.Item("UnitFaceValue") * -1, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDateP, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRateP, exchgSourceCodeP, 0, "F", "MF", "", "N/A", 1, row.Item("Tenor"), "", row.Item("MaturityProfit"), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                    row.Item("Process") = "Done"
                                    numDonePlacement += 1

                                Case "U", "I"
                                    If row.Item("qMasterID") = "-" OrElse row.Item("qMasterID") = "N/A" Then
                                        row.Item("Process") = "Failed"
                                    Else
                                        ' The stock code comes from the master's
                                        ' BoDORDAVIOPositionTrn row, not from the RPF*currency*CP
                                        ' code. It feeds UpliftMM and, for funds that fail
                                        ' CheckEFM, the cycle lookup.
                                        Dim qStockCode As String = FendarenUtility.GetDesc("qStockCode", "BoDORDAVIOPositionTrn", "qEventTrxID", row.Item("qMasterID"), "")
                                        Dim dblInterestRate As Double
                                        ' When MaturityProfit is 0, the rate given to UpliftMM is
                                        ' forced to 0. The insert below still uses the row's own
                                        ' InterestRate.
                                        If row.Item("MaturityProfit") = 0 Then
                                            dblInterestRate = 0
                                        Else
                                            dblInterestRate = Math.Round(CDbl(row.Item("InterestRate").ToString), 6)
                                        End If
                                        Dim dbCycle As Object
                                        ' CheckEFM decides whether the cycle is taken per fund or
                                        ' per stock; either result feeds GetBoBizDate.
                                        If FendarenUtility.CheckEFM(row.Item("qFundCode")) Then
                                            dbCycle = FendarenUtility.GetFundCycle(row.Item("qFundCode"))
                                        Else
                                            dbCycle = FendarenUtility.GetStockCycle(qStockCode)
                                        End If
                                        Dim dateMaturityDate As Date
                                        ' GetBoBizDate with offset 0 yields one business date.
                                        ' UpliftMM receives it for all five of its date arguments,
                                        ' in place of the row's own dates.
                                        dateMaturityDate = FendarenUtility.GetBoBizDate(dbCycle, 0)
                                        Dim exchgRate2 As Double = 0
                                        Dim exchgSource2 As Integer = 0
                                        Dim exchgSourceCode2 As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                        exchgSource2 = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                        exchgRate2 = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSource2)
                                        ' This repeats the exchgSourceCode2 lookup: both read the
                                        ' fund's qCPCode from aaDORDAVIOFundSdf.
                                        Dim qPortfolioCode As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                        ' The master event's ParcelID is passed to UpliftMM as its
                                        ' new event id.
                                        Dim strNewEventID As String = FendarenUtility.GetDesc("ParcelID", "BoDORDAVIOPositionTrn", "qEventTrxID", row.Item("qMasterID"), "")
                                        ' MaturityPrinciple is passed three times as is and twice
                                        ' negated, with code RW and position DF. For example,
                                        ' 250000 is passed three times and -250000 twice.
                                        UpliftMM(row.Item("qMasterID"), dblInterestRate, False, "RW", row.Item("qFundCode"), qStockCode, dateMaturityDate, dateMaturityDate, dateMaturityDate, dateMaturityDate, dateMaturityDate, row.Item("qCPCode"), row.Item("qCurrencyCode"), exchgRate2, row.Item("MaturityPrinciple"), row.Item("MaturityPrinciple"), row.Item("MaturityPrinciple"), -1 * row.Item("MaturityPrinciple"), -1 * row.Item("MaturityPrinciple"), qPortfolioCode, "DF", 0, row.Item("Remarks"), row.Item("MaturityProfit"), strNewEventID, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                        Dim qrFoCshPositionTrnRestore As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                                        qrFoCshPositionTrnRestore.Connection = FendarenCommon.GetConnection()
                                        Dim dtTradeDateRestore As Date
                                        dtTradeDateRestore = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                                        ' The RW insert pairs the uplift with a FoCshPositionTrn
                                        ' row. It has zeros after the principal, the negative
                                        ' UnitFaceValue after the currency, 1 after "N/A", and
                                        ' exchgRate2 from above.
                                        qrFoCshPositionTrnRestore.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RW", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), row.Item("MaturityPrinciple"), 0, 0, row.Item("qCurrencyCode"), row.Item("UnitFaceValue") * -1, row.Item("UnitFaceValue") * -1, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDateRestore, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRate2, exchgSourceCode2, 0, "F", "MF", "", "N/A", 1, row.Item("Tenor"), "", row.Item("MaturityProfit"), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                        row.Item("Process") = "Done"
                                        numDonePlacement += 1
                                    End If

                                ' Any unlisted flag falls through the Select the same way as X.
                                Case "X"
                                    'do nothing
                            End Select
                        End If
                    Next
                End If
            End If

            ' This pass runs whether or not the placement pass did. NorrotorCashMaturityProcessing
            ' runs first and owns numDoneSettle; the inserts in the loop below never add to it.
            If v_sDTSettle IsNot Nothing Then
                If v_sDTSettle.Rows.Count > 0 Then
                    ' NorrotorCashMaturityProcessing gets the whole settle table before the loop
                    ' below inserts anything. v_sErrMsg is shared with it, so its messages come
                    ' before any from the foreign pass.
                    NorrotorCashMaturityProcessing(v_sDTSettle, v_sErrMsg, numDoneSettle)

                    ' Every settle row is visited regardless of any Select column. CXL rows are
                    ' always inserted; other rows are inserted only when no placement matches
                    ' them.
                    For Each row As Object In v_sDTSettle.Rows
                        If row.Item("Flag") = "CXL" Then
                            Dim qrFoCshPositionTrnMatureCancel As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                            qrFoCshPositionTrnMatureCancel.Connection = FendarenCommon.GetConnection()
                            Dim dtTradeDateMatureCancel As Date
                            dtTradeDateMatureCancel = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                            Dim exchgRateMatureCancel As Double = 0
                            Dim exchgSourceMatureCancel As Integer = 0
                            Dim exchgSourceCodeMatureCancel As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                            exchgSourceMatureCancel = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                            exchgRateMatureCancel = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSourceMatureCancel)
                            ' Rates above 1 are read as percentages and turned into fractions, so
                            ' 3.5 becomes 0.035, while a rate of 1 or less is kept. The change is
                            ' written into the caller's row, so later readers of the table see the
                            ' fraction.
                            If row.Item("InterestRate") > 1 Then row.Item("InterestRate") = row.Item("InterestRate") / 100
                            ' Interest days are calendar days from TradeDate to MaturityDate;
                            ' dates 30 days apart give 30. This value takes the slot that
                            ' placement inserts fill from Tenor.
                            Dim dinterestdaysM As Integer = DateDiff(DateInterval.Day, row.Item("TradeDate"), row.Item("MaturityDate"))
                            ' A cancelled maturity matches the normal RM row below except for "C"
                            ' in place of "F". UnitFaceValue and InterestAmount are rounded to 2
                            ' places, so 1000.456 becomes 1000.46.
                            qrFoCshPositionTrnMatureCancel.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RM", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), Math.Round(row.Item("UnitFaceValue"), 2), 0, 0, row.Item("qCurrencyCode"), 0, 0, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDateMatureCancel, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRateMatureCancel, exchgSourceCodeMatureCancel, 0, "C", "MF", "", "N/A", 0, dinterestdaysM, "", Math.Round(row.Item("InterestAmount"), 2), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                        Else
                            '---------------------------------------------------------------------------------------
                            'Skip the maturity if a matching placement was found in the placement file
                            Dim bMatched As Boolean = False
                            ' The match scans every placement row, whether or not it was selected
                            ' or processed above.
                            If Not v_sDT Is Nothing AndAlso v_sDT.Rows.Count > 0 Then
                                For Each rowTemp As Object In v_sDT.Rows
                                    Select Case rowTemp.Item("Flag")
                                        Case "M"
                                            ' An M placement matches when the fund and CP codes
                                            ' agree ignoring case and both TradeDate and
                                            ' MaturityDate are equal.
                                            If row.Item("qFundCode").ToString.ToUpper = rowTemp.Item("qFundCode").ToString.ToUpper AndAlso row.Item("qCPCode").ToString.ToUpper = rowTemp.Item("qCPCode").ToString.ToUpper AndAlso row.Item("TradeDate") = rowTemp.Item("TradeDate") AndAlso row.Item("MaturityDate") = rowTemp.Item("MaturityDate") Then
                                                ' Amounts are compared after rounding to 2 places,
                                                ' so 1000.004 and 1000.001 both match as 1000.00.
                                                If Math.Round(row.Item("UnitFaceValue"), 2) = Math.Round(rowTemp.Item("MaturityPrinciple"), 2) Then
                                                    ' All four conditions must hold before the scan
                                                    ' stops with bMatched True; otherwise the next
                                                    ' placement row is tried.
                                                    If Math.Round(row.Item("InterestAmount"), 2) = Math.Round(rowTemp.Item("MaturityProfit"), 2) Then
                                                        bMatched = True
                                                        Exit For
                                                    End If
                                                End If
                                            End If

                                        Case "N"

                                        Case "R"
                                            ' For R, the maturity's MaturityDate must equal the
                                            ' placement's TradeDate, so the placement starts on
                                            ' the day the old one matures. Principal and profit
                                            ' are checked as for M.
                                            If row.Item("qFundCode").ToString.ToUpper = rowTemp.Item("qFundCode").ToString.ToUpper AndAlso row.Item("qCPCode").ToString.ToUpper = rowTemp.Item("qCPCode").ToString.ToUpper AndAlso row.Item("MaturityDate") = rowTemp.Item("TradeDate") Then
                                                If Math.Round(row.Item("UnitFaceValue"), 2) = Math.Round(rowTemp.Item("MaturityPrinciple"), 2) Then
                                                    If Math.Round(row.Item("InterestAmount"), 2) = Math.Round(rowTemp.Item("MaturityProfit"), 2) Then
                                                        bMatched = True
                                                        Exit For
                                                    End If
                                                End If
                                            End If

                                        Case "P"
                                            ' P uses the same rule as R.
                                            If row.Item("qFundCode").ToString.ToUpper = rowTemp.Item("qFundCode").ToString.ToUpper AndAlso row.Item("qCPCode").ToString.ToUpper = rowTemp.Item("qCPCode").ToString.ToUpper AndAlso row.Item("MaturityDate") = rowTemp.Item("TradeDate") Then
                                                If Math.Round(row.Item("UnitFaceValue"), 2) = Math.Round(rowTemp.Item("MaturityPrinciple"), 2) Then
                                                    If Math.Round(row.Item("InterestAmount"), 2) = Math.Round(rowTemp.Item("MaturityProfit"), 2) Then
                                                        bMatched = True
                                                        Exit For
                                                    End If
                                                End If
                                            End If
                                        Case "U", "I"

                                        Case "X"
                                            '--------------------------------do nothing
                                    End Select
                                Next
                            End If

                                ' With no placement table, nothing is matched and the non-CXL
                                ' maturity is written.
                                If Not bMatched Then
                                    ' The normal maturity is an RM row with status "F" and zeros
                                    ' in the four placement-amount slots. The principal is the
                                    ' rounded UnitFaceValue and the profit is the rounded
                                    ' InterestAmount.
                                    Dim qrFoCshPositionTrnMature As New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                                    qrFoCshPositionTrnMature.Connection = FendarenCommon.GetConnection()
                                    Dim dtTradeDateMature As Date
                                    dtTradeDateMature = FendarenUtility.GetWeekDay(row.Item("TradeDate"), 0)
                                    Dim exchgRateMature As Double = 0
                                    Dim exchgSourceMature As Integer = 0
                                    Dim exchgSourceCodeMature As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgSourceMature = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    exchgRateMature = FendarenUtility.GetExchgRate(row.Item("TradeDate"), FendarenUtility.GetFundCurrency(row.Item("qFundCode")), FendarenUtility.GetStockCurrency("RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")), 1, "F", 3, "", "", exchgSourceMature)
                                    Dim dinterestdays As Integer = DateDiff(DateInterval.Day, row.Item("TradeDate"), row.Item("MaturityDate"))
                                    qrFoCshPositionTrnMature.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), "", "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode"), "RM", 1, row.Item("qFundCode"), Math.Round(CDbl(row.Item("InterestRate").ToString), 6), Math.Round(row.Item("UnitFaceValue"), 2), 0, 0, row.Item("qCurrencyCode"), 0, 0, row.Item("TradeDate"), row.Item("ValueDate"), dtTradeDateMature, row.Item("MaturityDate"), "RPF", row.Item("qCPCode"), "DF", exchgRateMature, exchgSourceCodeMature, 0, "F", "MF", "", "N/A", 0, dinterestdays, "", Math.Round(row.Item("InterestAmount"), 2), row.Item("Remarks"), 1, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                End If
                        End If
                    Next
                End If
            End If

            'Reverse for Foreign Account Unmatched
            If v_sDTForeign IsNot Nothing Then
                If v_sDTForeign.Rows.Count > 0 Then
                    ' Distinct fund codes collect as a comma-led list such as ",F1,F2". Adding a
                    ' trailing comma before Contains tests ",F1," whole, so F1 is not found inside
                    ' F10.
                    Dim strList_affectFund As String = ""
                    ' This far-future start lets the first reversal or recreation always lower the
                    ' date, and "1-1-3000" reads the same whether day or month comes first. If
                    ' nothing lowers it, no fund is listed and it is never used.
                    Dim startChangeDate As Date = "1-1-3000"
                    For Each row As Object In v_sDTForeign.Rows
                        ' Remarks becomes a LIKE literal: quotes are doubled for SQL, and [, % and
                        ' _ are bracketed so they match only themselves. "[" must be replaced
                        ' first, or the brackets added for % and _ would be escaped again. For
                        ' example, A_1% becomes A[_]1[%].
                        Dim strRemarksFilter As String = Replace(Replace(Replace(Replace(row.Item("Remarks").ToString, "'", "''"), "[", "[[]"), "%", "[%]"), "_", "[_]")
                        ' No wildcard is added, so this finds a BoDORDAVIOPositionTrn row whose
                        ' Remarks equals the upload's Remarks. Its qMasterID then selects the cash
                        ' maturity.
                        Dim strEventID As String = FendarenUtility.GetDesc("qMasterID", "BoDORDAVIOPositionTrn", "1", "1", " and Remarks like '" & strRemarksFilter & "'")
                        Dim qrBoCshTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                        qrBoCshTrn.Connection = FendarenCommon.GetConnection()
                        Dim dtBoCshTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                        dtBoCshTrn = qrBoCshTrn.GetCshMaturityByqMasterID(strEventID)

                        ' CXL rows reverse the found maturity. Other rows settle it, or recreate
                        ' the placement when no maturity exists.
                        If row.Item("Flag") = "CXL" Then
                            If dtBoCshTrn.Rows.Count > 0 Then
                                ' A maturity is reversed only while its first row is still
                                ' ReversalStatus.Normal. A repeated cancellation upload therefore
                                ' fails with a message instead of reversing twice.
                                If dtBoCshTrn.Item(0).ReversalFlag = ReversalStatus.Normal Then
                                    Dim qrBoDORDAVIOPositionTrnRev As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                                    qrBoDORDAVIOPositionTrnRev.Connection = FendarenCommon.GetConnection()
                                    Dim dtBoDORDAVIOPositionTrnRev As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                                    ' The reversal goes by the event id held in qMasterID. The
                                    ' first returned row supplies the event, fund and trade date
                                    ' used below.
                                    dtBoDORDAVIOPositionTrnRev = qrBoDORDAVIOPositionTrnRev.GetDataByEventID(dtBoCshTrn.Item(0).qMasterID)
                                    Dim cClsBoM As New ClassReverse
                                    cClsBoM.ReverseCashMultipleEvent(dtBoDORDAVIOPositionTrnRev.Item(0).qEventTrxID, True, True)
                                    If (strList_affectFund & ",").Contains("," & dtBoDORDAVIOPositionTrnRev.Item(0).qFundCode & ",") = False Then
                                        strList_affectFund += "," & dtBoDORDAVIOPositionTrnRev.Item(0).qFundCode
                                    End If
                                    ' startChangeDate keeps the earliest trade date across all
                                    ' affected funds, so every fund is rolled from that shared
                                    ' date, not its own earliest.
                                    If Date.Compare(startChangeDate, dtBoDORDAVIOPositionTrnRev.Item(0).TradeDate) > 0 Then
                                        startChangeDate = dtBoDORDAVIOPositionTrnRev.Item(0).TradeDate
                                    End If
                                    row.Item("Process") = "Reversed"
                                    numDoneForeign += 1
                                Else
                                    row.Item("Process") = "Failed"
                                    ' The first message is stored as is and later ones are
                                    ' appended after vbCrLf, so no blank first line appears.
                                    ' Failed rows add to no counter.
                                    If v_sErrMsg = "" Then
                                        v_sErrMsg = "Transaction reversed before. System auto skip : " & "FundCode=" & row.Item("qFundCode") & " - CPCode=" & row.Item("qCPCode") & " - TradeDate=" & row.Item("TradeDate") & " - MatureDate=" & row.Item("MaturityDate") & " - UFV=" & row.Item("UnitFaceValue") & " - Rate=" & row.Item("InterestRate") & " - Currency=" & row.Item("qCurrencyCode")
                                    Else
                                        v_sErrMsg += vbCrLf & "Transaction reversed before. System auto skip : " & "FundCode=" & row.Item("qFundCode") & " - CPCode=" & row.Item("qCPCode") & " - TradeDate=" & row.Item("TradeDate") & " - MatureDate=" & row.Item("MaturityDate") & " - UFV=" & row.Item("UnitFaceValue") & " - Rate=" & row.Item("InterestRate") & " - Currency=" & row.Item("qCurrencyCode")
                                    End If
                                End If
                            Else
                                row.Item("Process") = "Failed"
                                If v_sErrMsg = "" Then
                                    v_sErrMsg = "Cannot find transaction (Maybe Cancelled Placement or Settled or Missing Trade) : " & "FundCode=" & row.Item("qFundCode") & " - CPCode=" & row.Item("qCPCode") & " - TradeDate=" & row.Item("TradeDate") & " - MatureDate=" & row.Item("MaturityDate") & " - UFV=" & row.Item("UnitFaceValue") & " - Rate=" & row.Item("InterestRate") & " - Currency=" & row.Item("qCurrencyCode")
                                Else
                                    v_sErrMsg += vbCrLf & "Cannot find transaction (Maybe Cancelled Placement or Settled or Missing Trade) : " & "FundCode=" & row.Item("qFundCode") & " - CPCode=" & row.Item("qCPCode") & " - TradeDate=" & row.Item("TradeDate") & " - MatureDate=" & row.Item("MaturityDate") & " - UFV=" & row.Item("UnitFaceValue") & " - Rate=" & row.Item("InterestRate") & " - Currency=" & row.Item("qCurrencyCode")
                                End If
                            End If
                        Else
                            If dtBoCshTrn.Rows.Count > 0 Then
                                ' Only an unsettled maturity is settled; one already settled fails
                                ' with a message.
                                If dtBoCshTrn.Item(0).SettFlag = SettlementStatus.Unsettle Then
                                    Dim strCancelSettle(1) As String
                                    ' The settle entry is comma-joined text: event id, amount, 0,
                                    ' DF and CSH. The amount is UnitFaceValue plus InterestAmount
                                    ' rounded to 2 places, so 1000 and 12.5 give 1012.5. The array
                                    ' has two slots but only the first is filled.
                                    strCancelSettle(0) = dtBoCshTrn.Item(0).qEventTrxID & "," & CDbl(Math.Round((row.Item("UnitFaceValue") + row.Item("InterestAmount")), 2)) & "," & 0 & "," & "DF" & "," & "CSH"
                                    Dim cUtil As New ClassSimSettlement
                                    ' Settlement is dated on the row's MaturityDate with DDT and
                                    ' the row's Remarks. Settled rows are not added to
                                    ' strList_affectFund, so they trigger no roll-forward below.
                                    cUtil.UpdateSimSettle(strCancelSettle, False, row.Item("MaturityDate"), "DDT", "", row.Item("Remarks"), True, 0, 0)
                                    row.Item("Process") = "Settled"
                                    numDoneForeign += 1
                                Else
                                    row.Item("Process") = "Failed"
                                    If v_sErrMsg = "" Then
                                        v_sErrMsg = "Transaction settled before. System auto skip : " & "FundCode=" & row.Item("qFundCode") & " - CPCode=" & row.Item("qCPCode") & " - TradeDate=" & row.Item("TradeDate") & " - MatureDate=" & row.Item("MaturityDate") & " - UFV=" & row.Item("UnitFaceValue") & " - Rate=" & row.Item("InterestRate") & " - Currency=" & row.Item("qCurrencyCode")
                                    Else
                                        v_sErrMsg += vbCrLf & "Transaction settled before. System auto skip : " & "FundCode=" & row.Item("qFundCode") & " - CPCode=" & row.Item("qCPCode") & " - TradeDate=" & row.Item("TradeDate") & " - MatureDate=" & row.Item("MaturityDate") & " - UFV=" & row.Item("UnitFaceValue") & " - Rate=" & row.Item("InterestRate") & " - Currency=" & row.Item("qCurrencyCode")
                                    End If
                                End If
                            Else
                                ' With no maturity found, the same remark is looked up again,
                                ' limited to RP and FP codes. Only a result of "0" leads to
                                ' recreating the placement; any other result marks the row
                                ' Existing with no count and no message.
                                If FendarenUtility.GetDesc("qMasterID", "BoDORDAVIOPositionTrn", "1", "1", " and Remarks like '" & strRemarksFilter & "'" & " AND qTrnCode in ('RP','FP')") = "0" Then
                                    Dim qTrnCode As String = "RP"
                                    Dim qFundCode As String = row.Item("qFundCode")
                                    Dim qStockCode As String = "RPF*" & row.Item("qCurrencyCode") & "*" & row.Item("qCPCode")
                                    Dim dTradeDate As Date = row.Item("TradeDate")
                                    Dim dMaturityDate As Date = row.Item("MaturityDate")
                                    Dim qCP As String = row.Item("qCPCode")
                                    Dim qCurrencyCode As String = row.Item("qCurrencyCode")
                                    Dim dblRate As Double = Math.Round(CDbl(row.Item("InterestRate").ToString), 6)
                                    ' The rounded UnitFaceValue is passed as the price and
                                    ' InterestAmount as the interest receivable. strFundCode holds
                                    ' the fund's qCPCode from aaDORDAVIOFundSdf.
                                    Dim dblPrice As Double = Math.Round(row.Item("UnitFaceValue"), 2)
                                    Dim strFundCode As String = FendarenUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", row.Item("qFundCode"), "")
                                    Dim strPositionCode As String = "DF"
                                    Dim strRemarks As String = row.Item("Remarks")
                                    Dim bPurchased As Boolean = True
                                    Dim dblInterestReceivable As Double = row.Item("InterestAmount")
                                    Dim bManual As Integer = 1
                                    ' The CP and stock codes are generated before
                                    ' RecreateCashEvent, which receives the RPF*currency*CP code
                                    ' built above. The trade and maturity dates are each passed
                                    ' twice.
                                    AutoGenerateCpCodeStockCode(qCP, qCurrencyCode)
                                    RecreateCashEvent(qTrnCode, qFundCode, qStockCode, dTradeDate, dMaturityDate, qCP, qCurrencyCode, dblRate, dblPrice, strFundCode, strPositionCode, strRemarks, ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, FendarenUtility.G_dtSysNow, Nothing, True, dTradeDate, True, dMaturityDate, bPurchased, dblInterestReceivable, "", bManual)
                                    If (strList_affectFund & ",").Contains("," & qFundCode & ",") = False Then
                                        strList_affectFund += "," & qFundCode
                                    End If
                                    If Date.Compare(startChangeDate, dTradeDate) > 0 Then
                                        startChangeDate = dTradeDate
                                    End If
                                    row.Item("Process") = "Done"
                                    numDoneForeign += 1
                                Else
                                    row.Item("Process") = "Existing"
                                End If
                            End If
                        End If
                    Next
                    ' Splitting the comma-led list yields an empty first element, which the loop
                    ' skips. With no affected funds it yields one empty string, so the Length
                    ' check always passes and the loop only skips.
                    Dim arrFund() As String = strList_affectFund.Split(",")
                    If arrFund.Length > 0 Then
                        For i As Integer = 0 To arrFund.Length - 1
                            If arrFund(i) <> "" Then
                                Dim objRoll As New ClassAccounting
                                ' For each fund, the trial balance is rolled from startChangeDate
                                ' first, then RollNav runs with 0 and then with 1, in that order.
                                objRoll.RollTB(startChangeDate, arrFund(i), 0)

                                Dim clsSOD As New ClassSODEOD
                                clsSOD.RollNav(0, startChangeDate, arrFund(i), v_sErrMsg, "", 0)
                                clsSOD.RollNav(1, startChangeDate, arrFund(i), v_sErrMsg, "", 0)
                            End If

                        Next
                    End If
                End If
            End If
            ' Complete is reached only if no exception occurred, so Failed rows and messages in
            ' v_sErrMsg do not block the commit. Without this call, leaving the Using block rolls
            ' everything back.
            scope1.Complete()
        End Using

    End Sub

End Class
End Namespace
