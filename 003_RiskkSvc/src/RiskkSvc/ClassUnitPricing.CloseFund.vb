' Closes a fund's unit pricing for one valuation date, posting every accounting and capital entry
' that the day's pricing row implies inside one serializable transaction scope. CloseFund reads
' the fund's pricing row and refuses days that are already closed or not calculated. It then
' builds parallel ArrayLists of journal lines for ClassAccounting.CreateManualJournal, sends each
' unit-input row to ClassCapital.ExecuteCapModule with optional ClassSettlement.AutoSettle, and
' books FX events through ClassFX. Which branches run depends on the fund's multi-class type and
' the row's UPMethod. Only after all postings succeed are the close flags written, the follow-up
' procedure run, trial balance and NAV rolled, and the scope completed.
Imports ValmeLor
Imports System.ServiceModel
Imports System.Transactions
Imports DevExpress.Spreadsheet
Imports DevExpress.Office.Utils
Namespace RiskkSvc
Partial Public Class ClassUnitPricing
    Implements IDisposable

#Region "Methods"

    ''' <summary>
    ''' Returns a status string. When it stops early, that string is the fund code with either the
    ''' already-closed notice or the temp-file text. Otherwise it is the fund code followed by "
    ''' Fund Closed". Any posting failure is thrown, not returned, so the caller sees an exception
    ''' and the transaction scope rolls back everything posted so far.
    ''' </summary>
    Private Function CloseFund(v_sFundCode As String, ByVal v_dtValDate As Date,
                               ByVal v_bIgnoreDeleteManJouWarning As Boolean) As String
        ' tdbCommom holds the pricing rows for this fund and date. Only its first row drives the
        ' close, and the same table is written back at the end with CloseFlag set, so it must stay
        ' the table passed to tada.Update.
        Dim tdbCommom As New DsProGenUp.BoAAAUPricingTrnDataTable
        Dim tada As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
        ' PopulateInput is reloaded in each capital branch by GetDataByFundCodeNDate. Each of its
        ' rows is one batch of unit creations, redemptions, reinvestments, equalisation credits
        ' and contingent redemptions to turn into capital transactions.
        Dim PopulateInput As New DsProGenUp.BoAAAUPricingInputTrnFinalDataTable
        Dim PopulateTa As New DsProGenUpTableAdapters.BoAAAUPricingInputTrnFinalTableAdapter
        Dim l_sSuccessMessage As String
        Dim l_sFundCode As String = ""
        ' Every adapter in this method is given FendarenCommon.GetConnection before use. This
        ' first read runs before the transaction scope below is created, so it is not part of that
        ' transaction; every later adapter call runs inside it.
        tada.Connection = FendarenCommon.GetConnection
        PopulateTa.Connection = FendarenCommon.GetConnection
        ' An empty result sends the method to the no_record_found exception. When several rows
        ' match, only the first one is used.
        tdbCommom = tada.GetDataByDateByFund(v_dtValDate, v_sFundCode)
        ' The eight VarL_ManJou lists are parallel: entry i of each describes one journal line.
        ' Every Add must happen on all eight together, or the lines shift against each other. The
        ' eight R lists follow the same rule for the reversal journal.
        Dim VarL_ManJou_GLCode As New ArrayList
        Dim VarL_ManJou_AssetLinkID As New ArrayList
        Dim VarL_ManJou_DBase As New ArrayList
        Dim VarL_ManJou_CBase As New ArrayList
        Dim VarL_ManJou_DFCYDesc As New ArrayList
        Dim VarL_ManJou_CFCYDesc As New ArrayList
        Dim VarL_ManJou_DFCY As New ArrayList
        Dim VarL_ManJou_CFCY As New ArrayList
        ' The R lists collect the performance-fee reversal lines. They are filled only for PerfFee
        ' amounts, and their GST, when the fee calculation method starts with "E". They are posted
        ' as a separate Reversal_Of_Prev_JV journal dated later than the main one.
        Dim VarL_ManJou_RCLinkID As New ArrayList
        Dim VarL_ManJou_RCGLCode As New ArrayList
        Dim VarL_ManJou_RDBase As New ArrayList
        Dim VarL_ManJou_RCBase As New ArrayList
        Dim VarL_ManJou_RDFCYDesc As New ArrayList
        Dim VarL_ManJou_RCFCYDesc As New ArrayList
        Dim VarL_ManJou_RDFCY As New ArrayList
        Dim VarL_ManJou_RCFCY As New ArrayList
        ' l_sTranNo is handed to every CreateManualJournal call in turn, so whatever value one
        ' journal leaves in it is what the next journal receives.
        Dim l_sTranNo As String = ""
        Dim l_sCurrencyCode As String = ""
        Dim l_sTransactionDesc As String = ""
        Dim l_sTempFile As String = ""
        ' Selects the journal-definition group read by GetDataByJournalGrp; every general-journal
        ' line built below comes from the rows of that group.
        Dim l_sSrcCode As String = "ACR"
        ' The fund's multi-class type comes back from GetDesc as text and is converted implicitly
        ' to Int16, so a non-numeric value throws here, before the scope starts. UPMCT5 switches
        ' the method to pricing-currency and SPV class handling; UPMCT4 enables switch FX booking.
        Dim l_sClassType As Int16
        Dim o_ClassAccounting As New ClassAccounting
        Dim l_dtHistNav As Date
        ' These five capital amounts are overwritten from each input row in turn; they carry no
        ' running total from one row to the next.
        Dim l_dCreation As Double
        Dim l_dCancellation As Double
        Dim l_dReinvest As Double
        Dim l_dEqualCredit As Double
        Dim l_dContRedeem As Double
        Dim l_dUnitPrice As Double
        ' l_sExchgRate is not a rate but a key made of "CAP*" plus a currency code. It is passed
        ' to GetStockCurrency, GetCloseCycle and ExecuteCapModule, and is rebuilt per
        ' reference-fund row in the master-feeder branch.
        Dim l_sExchgRate As String
        Dim l_sDefaultBankAccNo As String
        Dim l_ClassSettlementBase As ClassSettlement
        Dim l_iCloseCycle As Integer
        Dim l_sSettlementEntity As String
        ' The dt settlement dates are the per-input-row dates actually passed to capital and
        ' settlement calls. The d dates declared below are the fund-level defaults computed from
        ' the settlement lags, used when an input row carries the 01-JAN-3000 date.
        Dim l_dtCreationSettlementDate As Date
        Dim l_dtCancellationSettlementDate As Date
        Dim l_dCreationSettlementDate As Date
        Dim l_dCancellationSettlementDate As Date
        Dim l_Tadapter As dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
        Dim l_sFundCcy As String
        Dim l_sStockCurr As String
        Dim l_iCreationSettlementLag As Integer
        Dim l_iCancellationSettleLag As Integer
        Dim l_sCountryID As String
        Dim l_sCreationTransactionDescription As String
        Dim l_sCancellationTransactionDescription As String
        Dim l_sReinvestTransactionDescription As String
        Dim l_sEqualCreditTransactionDescription As String
        Dim l_sContRedeamTransactionDescription As String
        Dim l_dExchgRate As Double
        Dim l_sSourceCode As String
        Dim l_sMessage As String
        Dim l_sTranNumber As String
        Dim l_sDefaultedBankCode As String
        '----------
        l_sClassType = FendarenUtility.GetDesc("UPMultiClassType", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")
        ' VarUPReInvASCreation and VarUPInputTm1CrMthdA are held outside this method as strings. A
        ' stored "0" is rewritten to "False" so the later comparisons with "True" and the implicit
        ' Boolean conversions inside IIf see a plain False. The rewrite stays in place for later
        ' calls that read the same settings.
        If VarUPReInvASCreation = "0" Then VarUPReInvASCreation = "False"
        If VarUPInputTm1CrMthdA = "0" Then VarUPInputTm1CrMthdA = "False"
        ' The scope uses Serializable isolation and a three-minute timeout and joins any ambient
        ' transaction (Required). All journals, capital transactions, FX events, flag updates and
        ' rolls below commit together only if Complete is reached. A thrown exception, or a run
        ' past three minutes, aborts all of them.
        Dim l_tsScopeTimeout As New TimeSpan(0, 3, 0)
        Dim l_tsTransactionOptions As New TransactionOptions
        l_tsTransactionOptions.IsolationLevel = System.Transactions.IsolationLevel.Serializable
        l_tsTransactionOptions.Timeout = l_tsScopeTimeout
        Dim l_tsScomScope As New TransactionScope(TransactionScopeOption.Required, l_tsTransactionOptions)

        Using l_tsScomScope
            ' Zero rows for the fund and date is an error, raised in the Else branch with the
            ' no_record_found message.
            If tdbCommom.Rows.Count > 0 Then
                l_sSuccessMessage = ""
                Dim l_row As DsProGenUp.BoAAAUPricingTrnRow = tdbCommom(0)

                ' Leaving through Exit Function disposes the scope without Complete, so nothing is
                ' committed. Nothing has been written yet at this point, and the caller receives a
                ' message instead of an exception.
                If l_row.CloseFlag = "T" Then
                    CloseFund = v_sFundCode & " Fund already Closed. kindly please Open for Re-Close"
                    Exit Function
                End If
                ' An uncalculated day is refused with an exception rather than a message, so
                ' pricing must be generated before the fund can be closed.
                If l_row.CalcFlag = False Then Throw New Exception(v_sFundCode & "- Fund calculation flag is flase. Kindly please Generate pricing.")
                ' l_dtHistNav is derived from the row's pricing frequency and the valuation date.
                ' It is used only at the end: that date's pricing rows for the fund are deleted,
                ' and for non-UPMCT5 funds UpdUnitPricing is rerun for it.
                l_dtHistNav = GetUnitPricingDate(l_row.Frequency, v_dtValDate)

                ' CheckCreationTempFile returns non-blank text when the close must not proceed.
                ' That text is returned prefixed with the fund code, again without completing the
                ' scope.
                l_sTempFile = CheckCreationTempFile(v_sFundCode, v_dtValDate, l_row.KeyInDate, l_row.LastValDate)
                If Trim(l_sTempFile) <> "" Then
                    CloseFund = v_sFundCode & " " & l_sTempFile
                    Exit Function
                End If
                ' Journals are posted in the fund currency, except for UPMCT5 funds, which use the
                ' pricing currency. This currency also forms the capital key built further down.
                l_sCurrencyCode = FendarenUtility.GetFundCurrency(v_sFundCode)
                If l_sClassType = UPMultiClassType.UPMCT5 Then
                    l_sCurrencyCode = FendarenUtility.GetPricingCurrency(v_sFundCode)
                End If

                '----- Generating General Journal
                If l_sClassType <> UPMultiClassType.UPMCT5 Then
                    ' General journal for non-UPMCT5 funds. Each journal-definition row names a
                    ' pricing column (UPricingColName) and may name a GST column. Any non-zero
                    ' value in the pricing row becomes one journal line whose debit and credit
                    ' base amounts are both that value and whose FCY fields are "000".
                    Dim l_dtJournalSdf As DsProGenUp.BoAAAUPricingJournalSdfDataTable
                    Dim l_daJournal As New DsProGenUpTableAdapters.BoAAAUPricingJournalSdfTableAdapter
                    l_daJournal.Connection = FendarenCommon.GetConnection
                    l_dtJournalSdf = l_daJournal.GetDataByJournalGrp(l_sSrcCode)
                    Dim l_CountInt As Integer = 0
                    Dim l_sGLCode As String = ""
                    Dim l_slinkIDCode As String = ""
                    ' Example: a definition row whose column holds 1250.50 adds the GL code and
                    ' link from GenJouGLCode, DBase 1250.50, CBase 1250.50 and the same
                    ' description on both sides. A zero value adds nothing. If every column is
                    ' zero, the lists are still empty when the journal is created.
                    For l_CountInt = 0 To l_dtJournalSdf.Rows.Count - 1
                        Dim l_rowSdf As DsProGenUp.BoAAAUPricingJournalSdfRow
                        l_rowSdf = l_dtJournalSdf(l_CountInt)
                        ' For SPV-contract funds the Distribution column is skipped here; a
                        ' distribution is posted only for UPMCT5 SPV funds, in the separate block
                        ' below. The GST part of the same definition row is still checked after
                        ' this If.
                        If Not (l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT And l_rowSdf.UPricingColName = "Distribution") Then
                            ' The column is looked up by name through the untyped row indexer. A
                            ' UPricingColName that is not a column of the pricing table makes the
                            ' indexer throw, which rolls back the scope.
                            If CDbl(l_row(l_rowSdf.UPricingColName)) <> 0 Then
                                ' GenJouGLCode fills l_sGLCode and l_slinkIDCode through its last
                                ' two arguments. The third argument is False for the main amount
                                ' here and True for the GST line further down.
                                Call GenJouGLCode(l_rowSdf, l_row, False, l_sGLCode, l_slinkIDCode)
                                VarL_ManJou_GLCode.Add(l_sGLCode)
                                VarL_ManJou_AssetLinkID.Add(l_slinkIDCode)
                                VarL_ManJou_DBase.Add(CDbl(l_row(l_rowSdf.UPricingColName)))
                                VarL_ManJou_CBase.Add(CDbl(l_row(l_rowSdf.UPricingColName)))
                                l_sTransactionDesc = GenJouDesc(v_sFundCode, l_rowSdf.Description, l_row.LastValDate, v_dtValDate)
                                VarL_ManJou_DFCYDesc.Add(l_sTransactionDesc)
                                VarL_ManJou_CFCYDesc.Add(l_sTransactionDesc)
                                VarL_ManJou_DFCY.Add("000")
                                VarL_ManJou_CFCY.Add("000")
                            End If
                            ' A performance fee under a calculation method starting with "E" is
                            ' posted now and also queued for reversal. Example: PerfFee 300 with
                            ' method "E…" adds a 300 line to the journal and a 300 line, described
                            ' with the "[REVERSAL]" prefix, to the reversal lists.
                            If CDbl(l_row(l_rowSdf.UPricingColName)) <> 0 And l_rowSdf.UPricingColName = "PerfFee" And Left(l_row.PerfFeeCalcMethod, 1) = "E" Then
                                Call GenJouGLCode(l_rowSdf, l_row, False, l_sGLCode, l_slinkIDCode)
                                VarL_ManJou_RCLinkID.Add(l_slinkIDCode)
                                VarL_ManJou_RCGLCode.Add(l_sGLCode)
                                VarL_ManJou_RDBase.Add(CDbl(l_row(l_rowSdf.UPricingColName)))
                                VarL_ManJou_RCBase.Add(CDbl(l_row(l_rowSdf.UPricingColName)))
                                l_sTransactionDesc = GenJouDesc(v_sFundCode, l_rowSdf.Description, l_row.LastValDate, v_dtValDate)
                                VarL_ManJou_RDFCYDesc.Add("[REVERSAL]" & l_sTransactionDesc)
                                VarL_ManJou_RCFCYDesc.Add("[REVERSAL]" & l_sTransactionDesc)
                                VarL_ManJou_RDFCY.Add("000")
                                VarL_ManJou_RCFCY.Add("000")
                            End If
                        End If

                        ' The GST column is handled apart from the main column and is not affected
                        ' by the SPV Distribution skip. An empty UPricingGSTColName means the
                        ' definition row has no GST component.
                        If l_rowSdf.UPricingGSTColName <> "" Then
                            If CDbl(l_row(l_rowSdf.UPricingGSTColName)) <> 0 Then
                                '1 row of input is equal to 1 transaction of general JV
                                Call GenJouGLCode(l_rowSdf, l_row, True, l_sGLCode, l_slinkIDCode)
                                VarL_ManJou_GLCode.Add(l_sGLCode)
                                VarL_ManJou_AssetLinkID.Add(l_slinkIDCode)
                                VarL_ManJou_DBase.Add(CDbl(l_row(l_rowSdf.UPricingGSTColName)))
                                VarL_ManJou_CBase.Add(CDbl(l_row(l_rowSdf.UPricingGSTColName)))
                                ' " GST" is appended to the description so this line can be told
                                ' apart from the main line built from the same definition row.
                                l_sTransactionDesc = GenJouDesc(v_sFundCode, l_rowSdf.Description & " GST", l_row.LastValDate, v_dtValDate)
                                VarL_ManJou_DFCYDesc.Add(l_sTransactionDesc)
                                VarL_ManJou_CFCYDesc.Add(l_sTransactionDesc)
                                VarL_ManJou_DFCY.Add("000")
                                VarL_ManJou_CFCY.Add("000")
                            End If

                            ' GST on an "E"-method performance fee is queued for reversal as well.
                            ' Example: PerfFee 300 with GST 18 gives two reversal lines, 300 and
                            ' 18.
                            If CDbl(l_row(l_rowSdf.UPricingGSTColName)) <> 0 And l_rowSdf.UPricingColName = "PerfFee" And Left(l_row.PerfFeeCalcMethod, 1) = "E" Then
                                Call GenJouGLCode(l_rowSdf, l_row, False, l_sGLCode, l_slinkIDCode)
                                VarL_ManJou_RCLinkID.Add(l_slinkIDCode)
                                VarL_ManJou_RCGLCode.Add(l_sGLCode)
                                VarL_ManJou_RDBase.Add(CDbl(l_row(l_rowSdf.UPricingGSTColName)))
                                VarL_ManJou_RCBase.Add(CDbl(l_row(l_rowSdf.UPricingGSTColName)))
                                l_sTransactionDesc = GenJouDesc(v_sFundCode, l_rowSdf.Description & " GST", l_row.LastValDate, v_dtValDate)
                                VarL_ManJou_RDFCYDesc.Add("[REVERSAL]" & l_sTransactionDesc)
                                VarL_ManJou_RCFCYDesc.Add("[REVERSAL]" & l_sTransactionDesc)
                                VarL_ManJou_RDFCY.Add("000")
                                VarL_ManJou_RCFCY.Add("000")
                            End If
                        End If

                    Next

                    ' All queued lines are posted as one Journal_Voucher dated on the valuation
                    ' date. A False result throws, which aborts the whole close.
                    If o_ClassAccounting.CreateManualJournal(v_sFundCode, v_dtValDate, l_sCurrencyCode, EnumJournalType.Journal_Voucher, "A", VarL_ManJou_DFCYDesc _
                     , VarL_ManJou_CFCYDesc, VarL_ManJou_GLCode, VarL_ManJou_AssetLinkID, VarL_ManJou_DBase, VarL_ManJou_CBase, VarL_ManJou_DFCY _
                     , VarL_ManJou_CFCY, l_sTranNo, False, Nothing, Nothing, True, "") = False Then

                        Throw New Exception("Unable to Create Manual Journal for " & v_sFundCode)

                    End If

                    ' The reversal journal is attempted only for "E"-method performance fees. Its
                    ' date, and whether it is posted at all, depend on the fund's financial year
                    ' end and a per-fund grace period.
                    If Left(l_row.PerfFeeCalcMethod, 1) = "E" Then
                        Dim l_sGrace As String
                        Dim l_dtFinYend As Date
                        Dim l_dtEndInitOffPeriod As Date
                        Dim l_iGrace As Integer
                        Dim l_dtPerformReversal As Date
                        ' The grace period is read from the fund's report attributes. The fund
                        ' code is quoted by doubling single quotes because it is concatenated into
                        ' the filter text.
                        l_sGrace = FendarenUtility.GetDesc("Value", "aaDORDAVIORptAttributeSdf", "Attribute", "PerfFeeFYGracePeriod", " AND qFundCode = '" & v_sFundCode.Replace("'", "''") & "' AND qRptAttGrp = 'FUND'")
                        ' The reversal date comes from GetUnitPricingDate with frequency 1 from
                        ' the valuation date, whatever the fund's own pricing frequency is.
                        l_dtPerformReversal = GetUnitPricingDate(1, v_dtValDate)
                        ' A blank or "0" grace value means no grace. Any other value must parse as
                        ' an integer, or CInt throws and the close rolls back.
                        If l_sGrace = "0" Or l_sGrace = "" Then
                            l_iGrace = 0

                        Else
                            l_iGrace = CInt(l_sGrace)
                        End If
                        l_dtFinYend = FendarenUtility.GetFinYearEnd(v_sFundCode, v_dtValDate)
                        ' EndInitOffPeriod is read as text and converted implicitly to a Date.
                        l_dtEndInitOffPeriod = FendarenUtility.GetDesc("EndInitOffPeriod", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode, "")
                        ' When the end of the initial offer period lies closer to the financial
                        ' year end than the grace period, the cutoff moves a year later. Example:
                        ' 40 days apart with a grace of 60 moves the year end on by one year. With
                        ' grace 0 it never moves, since an absolute day count is never below zero.
                        If Math.Abs(DateDiff(DateInterval.Day, l_dtEndInitOffPeriod, l_dtFinYend)) < l_iGrace Then
                            l_dtFinYend = DateAdd(DateInterval.Year, 1, l_dtFinYend)
                        End If
                        ' The reversal is posted only when its date falls on or before that
                        ' cutoff; a later reversal date posts no reversal journal.
                        If l_dtPerformReversal <= l_dtFinYend Then
                            If o_ClassAccounting.CreateManualJournal(v_sFundCode, l_dtPerformReversal, l_sCurrencyCode, EnumJournalType.Reversal_Of_Prev_JV, "A" _
                                                                    , VarL_ManJou_RDFCYDesc, VarL_ManJou_RCFCYDesc, VarL_ManJou_RCLinkID, VarL_ManJou_RCGLCode, VarL_ManJou_RDBase _
                                                                             , VarL_ManJou_RCBase, VarL_ManJou_RDFCY, VarL_ManJou_RCFCY, l_sTranNo, False, Nothing, Nothing, True, "") = False Then

                                Throw New Exception("Unable to Create Performance Fee Reversal Manual Journal for " & v_sFundCode)

                            End If
                        End If
                    End If

                End If
                '----Ended Here
                '----- for SPV fund
                Dim l_sCurrencyPair As String
                ' SPV distribution for UPMCT5 funds. The general-journal block above runs only for
                ' non-UPMCT5 funds, so the shared VarL_ManJou lists are still empty here, and the
                ' journal below contains only the distribution line.
                If l_sClassType = UPMultiClassType.UPMCT5 And l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT Then
                    l_sCurrencyPair = FendarenUtility.GetFundCurrency(l_row.RefFundCode)
                    ' Select Case with a single Is <> 0 case, so a zero distribution posts
                    ' nothing.
                    Select Case CDbl(l_row.Distribution)
                        Case Is <> 0
                            VarL_ManJou_GLCode.Add("320102")
                            ' The asset link depends on whether the reference fund's currency
                            ' differs from the row's currency.
                            VarL_ManJou_AssetLinkID.Add(IIf(l_sCurrencyPair <> l_row.qCurrencyCode, "999999", "840000"))
                            VarL_ManJou_DBase.Add(CDbl(l_row.Distribution))
                            VarL_ManJou_CBase.Add(CDbl(l_row.Distribution))
                            VarL_ManJou_DFCY.Add("000")
                            VarL_ManJou_CFCY.Add("000")
                            l_sTransactionDesc = GenJouDesc(v_sFundCode, "Distribution", l_row.LastValDate, v_dtValDate)
                            VarL_ManJou_DFCYDesc.Add(l_sTransactionDesc)
                            VarL_ManJou_CFCYDesc.Add(l_sTransactionDesc)
                            ' The distribution is posted to the reference fund (RefFundCode), not
                            ' to v_sFundCode, and in the row's currency.
                            If o_ClassAccounting.CreateManualJournal(l_row.RefFundCode, v_dtValDate, l_row.qCurrencyCode, EnumJournalType.Journal_Voucher, "A", VarL_ManJou_DFCYDesc _
                             , VarL_ManJou_CFCYDesc, VarL_ManJou_GLCode, VarL_ManJou_AssetLinkID, VarL_ManJou_DBase, VarL_ManJou_CBase, VarL_ManJou_DFCY _
                             , VarL_ManJou_CFCY, l_sTranNo, False, Nothing, Nothing, True, "") = False Then

                                Throw New Exception("Unable to Create Manual Journal for " & l_row.RefFundCode)
                            End If
                            ' When the reference fund's currency differs from the row's currency,
                            ' a second journal in the reference fund's currency is posted. The
                            ' eight lists are cleared first so that journal contains only the
                            ' converted line.
                            If FendarenUtility.GetFundCurrency(l_row.RefFundCode) <> l_row.qCurrencyCode Then
                                VarL_ManJou_GLCode.Clear()
                                VarL_ManJou_AssetLinkID.Clear()
                                VarL_ManJou_CBase.Clear()
                                VarL_ManJou_DBase.Clear()
                                VarL_ManJou_CFCYDesc.Clear()
                                VarL_ManJou_DFCYDesc.Clear()
                                VarL_ManJou_DFCY.Clear()
                                VarL_ManJou_CFCY.Clear()
                                VarL_ManJou_GLCode.Add("999999")
                                VarL_ManJou_AssetLinkID.Add("840000")
                                VarL_ManJou_DFCY.Add("000")
                                VarL_ManJou_CFCY.Add("000")
                                ' The converted amount is Distribution divided by the row's
                                ' exchange rate, rounded to two decimals with midpoints away from
                                ' zero. Example: 10,000 at rate 4.2 gives 2,380.952…, rounded to
                                ' 2,380.95.
                                VarL_ManJou_DBase.Add(Math.Round(CDbl(l_row.Distribution) / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero))
                                VarL_ManJou_CBase.Add(Math.Round(CDbl(l_row.Distribution) / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero))
                                l_sTransactionDesc = GenJouDesc(v_sFundCode, "Distribution", l_row.LastValDate, v_dtValDate)
                                VarL_ManJou_DFCYDesc.Add(l_sTransactionDesc)
                                VarL_ManJou_CFCYDesc.Add(l_sTransactionDesc)
                                If o_ClassAccounting.CreateManualJournal(l_row.RefFundCode, v_dtValDate, l_sCurrencyPair, EnumJournalType.Journal_Voucher, "A", VarL_ManJou_DFCYDesc _
                             , VarL_ManJou_CFCYDesc, VarL_ManJou_GLCode, VarL_ManJou_AssetLinkID, VarL_ManJou_DBase, VarL_ManJou_CBase, VarL_ManJou_DFCY _
                             , VarL_ManJou_CFCY, l_sTranNo, False, Nothing, Nothing, True, "") = False Then
                                    Throw New Exception("Unable to Create Manual Journal for " & l_row.RefFundCode)
                                End If
                            End If
                    End Select
                End If

                '----Ended Here

                '-- extract Day's capital

                Dim l_ClassCapital As New ClassCapital
                ' The capital amounts and unit price are reset before any capital branch uses
                ' them.
                l_dCreation = 0
                l_dCancellation = 0
                l_dReinvest = 0
                l_dEqualCredit = 0
                l_dContRedeem = 0
                l_dUnitPrice = 0
                Dim l_sUnitBuySell As String = ""
                ' Capital key built from the journal currency, which for UPMCT5 funds is the
                ' pricing currency.
                l_sExchgRate = "CAP*" & l_sCurrencyCode
                l_sUnitBuySell = l_row.UnitCreationMethod
                ' Unit creation methods "A" and "C" price at ValPriceBF rounded to PubPriceRnding
                ' decimals, midpoints away from zero; any other method uses BuyPrice unrounded.
                ' Example: ValPriceBF 1.234567 with rounding 4 gives 1.2346.
                If l_sUnitBuySell = "A" Or l_sUnitBuySell = "C" Then

                    l_dUnitPrice = Math.Round(l_row.ValPriceBF, l_row.PubPriceRnding, MidpointRounding.AwayFromZero)
                Else
                    l_dUnitPrice = l_row.BuyPrice
                End If
                l_iCreationSettlementLag = l_row.UnitCreationSettLag
                l_iCancellationSettleLag = l_row.UnitCancellationSettLag

                l_sCountryID = FendarenUtility.GetDesc("FundCountryID", "aaDORDAVIOFundsdf", "qFundCode", v_sFundCode, "")
                ' A settlement lag of 99 is treated as zero working days for the default
                ' settlement date, and further down it also switches off auto-settlement. Any
                ' other lag counts that many working days in the fund's country from the valuation
                ' date.
                If l_iCreationSettlementLag = 99 Then
                    l_dCreationSettlementDate = FendarenUtility.WorkDay(v_dtValDate, 0, l_sCountryID)
                Else
                    l_dCreationSettlementDate = FendarenUtility.WorkDay(v_dtValDate, l_iCreationSettlementLag, l_sCountryID)
                End If
                If l_iCancellationSettleLag = 99 Then
                    l_dCancellationSettlementDate = FendarenUtility.WorkDay(v_dtValDate, 0, l_sCountryID)
                Else
                    l_dCancellationSettlementDate = FendarenUtility.WorkDay(v_dtValDate, l_iCancellationSettleLag, l_sCountryID)
                End If

                ' GetExchgRate reports failure through l_sMessage. It is cleared here so a stale
                ' value cannot trigger the check after the rate lookup.
                l_sSourceCode = ""
                l_sMessage = ""
                l_sTranNumber = ""
                l_Tadapter = New dsSDFAccountingTableAdapters.aaDORDAVIOBankAccountSdfTableAdapter
                l_sSettlementEntity = ""
                l_sDefaultedBankCode = ""
                l_Tadapter.Connection = FendarenCommon.GetConnection
                l_sCreationTransactionDescription = v_sFundCode & " - Unit Pricing Creation"
                l_sCancellationTransactionDescription = v_sFundCode & " - Unit Pricing Cancellation"
                l_sReinvestTransactionDescription = v_sFundCode & " - Unit Pricing Reinvestment"
                l_sEqualCreditTransactionDescription = v_sFundCode & " - Unit Pricing Equalisation Credit"
                l_sContRedeamTransactionDescription = v_sFundCode & " - Unit Pricing Contingent Redemption"
                ' l_sStockCurr is resolved from the capital key. l_sFundCcy is the fund's own
                ' currency here even for UPMCT5 funds; later branches overwrite both.
                l_sStockCurr = FendarenUtility.GetStockCurrency(l_sExchgRate)
                l_sFundCcy = FendarenUtility.GetFundCurrency(v_sFundCode)
                ' Bank account, settlement entity and defaulted bank are looked up only for funds
                ' that are neither SPV-contract nor UPMCT5. Otherwise they keep their earlier
                ' values at this point, and the SPV branches further down derive their own.
                If Not (l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT) And l_sClassType <> UPMultiClassType.UPMCT5 Then
                    l_sDefaultBankAccNo = l_Tadapter.GetFundDefaultBankAccNo(v_sFundCode)
                    l_sSettlementEntity = FendarenUtility.GetPaymetEntity(v_sFundCode, l_sFundCcy)
                    l_sDefaultedBankCode = FendarenUtility.GetDefaultedBank(l_sSettlementEntity, l_sFundCcy)
                End If
                ' The close cycle comes from the fund and capital key and is passed to every
                ' capital transaction in the direct-posting branch.
                l_iCloseCycle = FendarenUtility.GetCloseCycle(v_sFundCode, l_sExchgRate)

                ' Rate from the journal currency to the key's stock currency on the row's
                ' valuation date. A non-blank l_sMessage after the call means the lookup failed
                ' and is raised as the exception text.
                l_dExchgRate = FendarenUtility.GetExchgRate(l_row.qValDate, l_sCurrencyCode, l_sStockCurr, 1, "T", EnumExchgRateSourceIDFX.UnitPricing, _
                                                       l_sSourceCode, l_sMessage, FendarenUtility.GetFundFxSource(v_sFundCode))
                If Trim(l_sMessage) <> "" Then Throw New Exception(l_sMessage)

                '-- placing data into capital and import
                Dim l_iPopulateCount As Integer
                ' Direct capital posting to the fund itself. It is skipped for master-feeder-bond
                ' and SPV-contract funds, whose capital is posted to reference funds in the
                ' branches below.
                If Not (l_row.UPMethod = EnumUPMethod.UP_MASTER_FEEDER_BOND) And Not (l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT) Then
                    '-- extract input details for capital creation and cancellation
                    PopulateInput.Clear()
                    ' Each input row for the fund and valuation date is processed on its own; an
                    ' empty result posts no capital transactions.
                    PopulateInput = PopulateTa.GetDataByFundCodeNDate(v_sFundCode, l_row.qValDate)
                    For l_iPopulateCount = 0 To PopulateInput.Rows.Count - 1
                        Dim l_PopulateRow As DsProGenUp.BoAAAUPricingInputTrnFinalRow
                        l_PopulateRow = PopulateInput(l_iPopulateCount)
                        ' Creation includes the bonus amount, and the unit count passed with it
                        ' likewise adds UnitsCreated and UnitsBonus.
                        l_dCreation = l_PopulateRow.DollarCreated + l_PopulateRow.DollarBonus
                        l_dCancellation = l_PopulateRow.DollarRedeem
                        l_dReinvest = l_PopulateRow.DollarReinvest
                        l_dEqualCredit = l_PopulateRow.EqualCreditAmt
                        l_dContRedeem = l_PopulateRow.ContRedeemAmt

                        ' An input SettleDate equal to 01-JAN-3000 is replaced by the lag-based
                        ' default computed above; any other date is used as given, for creation
                        ' and cancellation alike.
                        l_dtCreationSettlementDate = IIf(l_PopulateRow.SettleDate = CDate("01-JAN-3000"), l_dCreationSettlementDate, l_PopulateRow.SettleDate)
                        l_dtCancellationSettlementDate = IIf(l_PopulateRow.SettleDate = CDate("01-JAN-3000"), l_dCancellationSettlementDate, l_PopulateRow.SettleDate)

                        'CAPITAL CREATION
                        If l_dCreation <> 0 Then
                            ' Creation is posted with type "CB" in the fund currency, so the same
                            ' amount fills both amount arguments. The date after the key is
                            ' LastValDate only when VarUPInputTm1CrMthdA is true and the creation
                            ' method is "A"; otherwise it is qValDate.
                            ' ServiceSecurityContext.Current must exist, because the caller's
                            ' identity name is recorded.
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CB", v_sFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dCreation, l_dtCreationSettlementDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sCreationTransactionDescription, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, l_dCreation, l_dCreation, l_dUnitPrice, l_dUnitPrice, 0, l_sDefaultedBankCode _
                                                            , "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsCreated + l_PopulateRow.UnitsBonus), 0, "", False) = True Then

                                ' Auto-settlement runs only when the lag is not 99 and
                                ' VarUPAutoSettleCap is on. AutoSettle receives whatever
                                ' l_sTranNumber holds after the capital call and settles on the
                                ' effective settlement date.
                                l_ClassSettlementBase = New ClassSettlement
                                If l_iCreationSettlementLag <> 99 And VarUPAutoSettleCap = True Then l_ClassSettlementBase.AutoSettle(l_sTranNumber, l_dCreation, 0, True, l_dtCreationSettlementDate, "DDT", "", "Unit Pricing Creation Auto settlement", True)
                            Else

                                Throw New Exception(v_sFundCode & " - Unable to Create Creation Transaction")
                            End If
                        End If

                        'CAPITAL CANCELLATION
                        If l_dCancellation <> 0 Then
                            ' Cancellation mirrors creation, with type "CC", the cancellation
                            ' settlement date and UnitsRedeem as the unit count.
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CC", v_sFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dCancellation, l_dtCancellationSettlementDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sCancellationTransactionDescription, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, l_dCancellation, l_dCancellation, l_dUnitPrice, l_dUnitPrice, 0 _
                                                            , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsRedeem), 0, "", False) = True Then

                                l_ClassSettlementBase = New ClassSettlement
                                If l_iCancellationSettleLag <> 99 And VarUPAutoSettleCap = True Then l_ClassSettlementBase.AutoSettle(l_sTranNumber, l_dCancellation, 0, True, l_dtCancellationSettlementDate, "DDT", "", "Unit Pricing Cancellation Auto settlement", True)
                            Else

                                Throw New Exception(v_sFundCode & " - Unable to Create Cancellation Transaction")
                            End If
                        End If

                        'CAPITAL REINVEST
                        If l_dReinvest <> 0 Then
                            ' Reinvestment is typed "CB" when reinvestment counts as creation and
                            ' "CD" otherwise, and it settles on the valuation date. It is
                            ' auto-settled only in the "CB" case, using the creation lag test.
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , IIf(VarUPReInvASCreation = "True", "CB", "CD"), v_sFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dReinvest, l_row.qValDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sReinvestTransactionDescription, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, l_dReinvest, l_dReinvest, l_dUnitPrice, l_dUnitPrice, 0, l_sDefaultedBankCode _
                                                            , "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsReInvest), 0, "", False) = True Then

                                l_ClassSettlementBase = New ClassSettlement
                                If l_iCreationSettlementLag <> 99 And VarUPAutoSettleCap = True And VarUPReInvASCreation = "True" Then l_ClassSettlementBase.AutoSettle(l_sTranNumber, l_dReinvest, 0, True, l_row.qValDate, "DDT", "", "Unit Pricing Reinvestment Auto settlement", True)
                            Else

                                Throw New Exception(v_sFundCode & " - Unable to Create Reinvestment Transaction")
                            End If
                        End If
                        'CAPITAL EQUAIZATION CREDIT
                        If l_dEqualCredit <> 0 Then
                            ' Equalisation credit ("CE") and contingent redemption ("CF") settle
                            ' on the valuation date and are never auto-settled; only a False
                            ' result from the capital call is acted on.
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CE", v_sFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dEqualCredit, l_row.qValDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sEqualCreditTransactionDescription, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, l_dEqualCredit, l_dEqualCredit, l_dUnitPrice, l_dUnitPrice, 0, l_sDefaultedBankCode _
                                                            , "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.EqualCreditUnit), 0, "", False) = False Then
                                Throw New Exception(v_sFundCode & " - Unable to Create Equalisation Credit Transaction")
                            End If
                        End If
                        'CAPITAL CONT RED
                        If l_dContRedeem <> 0 Then
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CF", v_sFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dContRedeem, l_row.qValDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sContRedeamTransactionDescription, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, l_dContRedeem, l_dContRedeem, l_dUnitPrice, l_dUnitPrice, 0, l_sDefaultedBankCode _
                                                            , "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.ContRedeemUnit), 0, "", False) = False Then
                                Throw New Exception(v_sFundCode & " - Unable to Create Contingent Redemption Transaction")
                            End If

                        End If
                        ' With ExtFlag 1, each input row also gets a special-cost transfer
                        ' journal. Creation moves the amount one way between the two fixed
                        ' accounts and cancellation moves it the opposite way, each as one line
                        ' with equal debit and credit base.
                        If l_row.ExtFlag = 1 Then
                            Dim l_sSpecialCostDesc As New ArrayList
                            Dim l_sSpecialCostCcy As New ArrayList
                            Dim l_sSpecialCostAsset As New ArrayList
                            Dim l_sSpecialCostLiab As New ArrayList
                            Dim l_dSpecialCostAmt As New ArrayList
                            Dim l_dSpecialCostAmtLiab As New ArrayList
                            Dim l_dSpecialCostUnit As New ArrayList
                            Dim l_dSpecialCostUnitLiab As New ArrayList
                            ' Example: creation 5,000 and cancellation 2,000 give two lines, 5,000
                            ' with the first account pair and 2,000 with the pair swapped.
                            If l_dCreation <> 0 Then
                                l_sSpecialCostDesc.Add("(" & v_sFundCode & ") Transfer of Creation of Base Fund to Special Cost Account")
                                l_sSpecialCostCcy.Add("(" & v_sFundCode & ") Transfer of Creation of Base Fund to Special Cost Account")
                                l_sSpecialCostAsset.Add("100000")
                                l_sSpecialCostLiab.Add("500000")
                                l_dSpecialCostAmt.Add(l_dCreation)
                                l_dSpecialCostAmtLiab.Add(l_dCreation)
                                l_dSpecialCostUnit.Add("000")
                                l_dSpecialCostUnitLiab.Add("000")
                            End If
                            If l_dCancellation <> 0 Then
                                l_sSpecialCostDesc.Add("(" & v_sFundCode & ") Transfer of Cancellation of Base Fund to Special Cost Account")
                                l_sSpecialCostCcy.Add("(" & v_sFundCode & ") Transfer of Cancellation of Base Fund to Special Cost Account")
                                l_sSpecialCostAsset.Add("500000")
                                l_sSpecialCostLiab.Add("100000")
                                l_dSpecialCostAmt.Add(l_dCancellation)
                                l_dSpecialCostAmtLiab.Add(l_dCancellation)
                                l_dSpecialCostUnit.Add("000")
                                l_dSpecialCostUnitLiab.Add("000")
                            End If

                            ' Posted once per input row inside the loop, so several input rows
                            ' produce several special-cost journals.
                            If o_ClassAccounting.CreateManualJournal(v_sFundCode, v_dtValDate, l_sCurrencyCode, EnumJournalType.Journal_Voucher, "A", l_sSpecialCostDesc _
                    , l_sSpecialCostCcy, l_sSpecialCostAsset, l_sSpecialCostLiab, l_dSpecialCostAmt, l_dSpecialCostAmtLiab, l_dSpecialCostUnit _
                    , l_dSpecialCostUnitLiab, l_sTranNo, False, Nothing, Nothing, True, "") = False Then
                                Throw New Exception("Unable to Create Manual Journal for special cost transfer for " & v_sFundCode)
                            End If

                        End If

                    Next
                End If
                ' Master-feeder-bond funds post capital to each reference-fund row linked to this
                ' fund and date, instead of to the fund itself.
                If l_row.UPMethod = EnumUPMethod.UP_MASTER_FEEDER_BOND Then
                    Dim l_daRefFund As New DsProGenUpTableAdapters.BoAAAUPricingTrnTableAdapter
                    Dim l_dtRefFund As New DsProGenUp.BoAAAUPricingTrnDataTable
                    Dim l_sSrcCode_Ref As String
                    ' The "CN" source code selects which reference rows GetDataByRefFundCodeNDate
                    ' returns.
                    l_sSrcCode_Ref = IIf(l_row.UPMethod = EnumUPMethod.UP_MASTER_FEEDER_BOND, "CN", "N")

                    l_daRefFund.Connection = FendarenCommon.GetConnection
                    l_dtRefFund = l_daRefFund.GetDataByRefFundCodeNDate(l_row.qFundCode, l_row.qValDate, l_sSrcCode_Ref)
                    ' l_sFundCcy is reset to the fund's currency and compared with each reference
                    ' row's currency to choose the bank account.
                    l_sFundCcy = FendarenUtility.GetFundCurrency(l_row.qFundCode)
                    Dim l_iRefFund As Integer

                    If l_dtRefFund.Rows.Count > 0 Then

                        For l_iRefFund = 0 To l_dtRefFund.Rows.Count - 1
                            ' Each reference row gets its own capital key from its currency, so
                            ' stock currency, close cycle and defaulted bank are recomputed per
                            ' row. The unit price uses the reference row's prices with the parent
                            ' row's rounding.
                            l_sExchgRate = "CAP*" & l_dtRefFund(l_iRefFund).qCurrencyCode

                            If l_sUnitBuySell = "A" Or l_sUnitBuySell = "C" Then
                                l_dUnitPrice = Math.Round(l_dtRefFund(l_iRefFund).ValPriceBF, l_row.PubPriceRnding, MidpointRounding.AwayFromZero)
                            Else
                                l_dUnitPrice = l_dtRefFund(l_iRefFund).BuyPrice
                            End If
                            l_sStockCurr = FendarenUtility.GetStockCurrency(l_sExchgRate)
                            l_iCloseCycle = FendarenUtility.GetCloseCycle(v_sFundCode, l_sExchgRate)
                            l_sSettlementEntity = FendarenUtility.GetPaymetEntity(v_sFundCode, l_sFundCcy)
                            l_sDefaultedBankCode = FendarenUtility.GetDefaultedBank(l_sSettlementEntity, l_dtRefFund(l_iRefFund).qCurrencyCode)
                            ' A reference row in a foreign currency needs the settlement entity's
                            ' account flagged DefaultedBankFor = 1 in that currency, and a blank
                            ' or "0" result throws. Same-currency rows use the fund's default
                            ' account.
                            If l_dtRefFund(l_iRefFund).qCurrencyCode <> l_sFundCcy Then
                                l_sDefaultBankAccNo = FendarenUtility.GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", l_sSettlementEntity _
                                                                           , " AND qCurrencyCode = '" & l_dtRefFund(l_iRefFund).qCurrencyCode.Replace("'", "''") & "' AND DefaultedBankFor = 1")
                                If l_sDefaultBankAccNo = "" Or l_sDefaultBankAccNo = "0" Then

                                    Throw New Exception("Unable to get defaulted bank account no for " & l_dtRefFund(l_iRefFund).RefFundCode _
                                        & " for Currency Code " & l_dtRefFund(l_iRefFund).qCurrencyCode)
                                End If
                            Else
                                l_sDefaultBankAccNo = l_Tadapter.GetFundDefaultBankAccNo(v_sFundCode)
                            End If

                            '-- extract input details for capital creation and cancellation
                            PopulateInput.Clear()
                            ' Input rows are fetched for the reference row's fund code and date,
                            ' not for v_sFundCode.
                            PopulateInput = PopulateTa.GetDataByFundCodeNDate(l_dtRefFund(l_iRefFund).qFundCode, l_dtRefFund(l_iRefFund).qValDate)
                            For l_iPopulateCount = 0 To PopulateInput.Rows.Count - 1
                                Dim l_PopulateRow As DsProGenUp.BoAAAUPricingInputTrnFinalRow
                                l_PopulateRow = PopulateInput(l_iPopulateCount)
                                l_dCreation = l_PopulateRow.DollarCreated + l_PopulateRow.DollarBonus
                                l_dCancellation = l_PopulateRow.DollarRedeem
                                l_dReinvest = l_PopulateRow.DollarReinvest
                                l_dEqualCredit = l_PopulateRow.EqualCreditAmt
                                l_dContRedeem = l_PopulateRow.ContRedeemAmt
                                l_dtCreationSettlementDate = IIf(l_PopulateRow.SettleDate = CDate("01-JAN-3000"), l_dCreationSettlementDate, l_PopulateRow.SettleDate)
                                l_dtCancellationSettlementDate = IIf(l_PopulateRow.SettleDate = CDate("01-JAN-3000"), l_dCancellationSettlementDate, l_PopulateRow.SettleDate)

                                'CAPITAL CREATION
                                If l_dCreation <> 0 Then
                                    ' Posted to the reference row's RefFundCode with its exchange
                                    ' rate; the converted amount is the input amount divided by
                                    ' that rate, rounded to two decimals. Example: creation 50,000
                                    ' at rate 3.9 is posted with 12,820.51 alongside 50,000.
                                    If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                                    , True, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , "CB", l_dtRefFund(l_iRefFund).RefFundCode, l_sExchgRate _
                                                                    , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_dtRefFund(l_iRefFund).LastValDate, l_dtRefFund(l_iRefFund).qValDate) _
                                                                    , "CAPT", l_dCreation, l_dtCreationSettlementDate _
                                                                    , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                                    , l_sCreationTransactionDescription & " to " & l_dtRefFund(l_iRefFund).RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                                    , l_dtRefFund(l_iRefFund).ExchgRate, Math.Round(l_dCreation / l_dtRefFund(l_iRefFund).ExchgRate, 2, MidpointRounding.AwayFromZero), l_dCreation, l_dUnitPrice, l_dUnitPrice, 0 _
                                                                    , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsCreated + l_PopulateRow.UnitsBonus), 0, "", False) = True Then
                                        l_ClassSettlementBase = New ClassSettlement

                                        If l_iCreationSettlementLag <> 99 And VarUPAutoSettleCap = True Then l_ClassSettlementBase.AutoSettle(l_sTranNumber, l_dCreation, 0, True, l_dtCreationSettlementDate, "DDT", "", "Unit Pricing Creation Auto settlement", True)
                                    Else

                                        Throw New Exception(l_dtRefFund(l_iRefFund).qFundCode & " - Unable to Create Creation Transaction")
                                    End If
                                End If

                                'CAPITAL CANCELLATION
                                If l_dCancellation <> 0 Then
                                    If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                                    , True, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , "CC", l_dtRefFund(l_iRefFund).RefFundCode, l_sExchgRate _
                                                                    , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_dtRefFund(l_iRefFund).LastValDate, l_dtRefFund(l_iRefFund).qValDate) _
                                                                    , "CAPT", l_dCancellation, l_dtCancellationSettlementDate _
                                                                    , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                                    , l_sCancellationTransactionDescription & " to " & l_dtRefFund(l_iRefFund).RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                                    , l_dtRefFund(l_iRefFund).ExchgRate, Math.Round(l_dCancellation / l_dtRefFund(l_iRefFund).ExchgRate, 2, MidpointRounding.AwayFromZero), l_dCancellation, l_dUnitPrice, l_dUnitPrice, 0 _
                                                                    , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsRedeem), 0, "", False) = True Then
                                        l_ClassSettlementBase = New ClassSettlement

                                        If l_iCancellationSettleLag <> 99 And VarUPAutoSettleCap = True Then l_ClassSettlementBase.AutoSettle(l_sTranNumber, l_dCancellation, 0, True, l_dtCancellationSettlementDate, "DDT", "", "Unit Pricing Cancellation Auto settlement", True)
                                    Else

                                        Throw New Exception(l_dtRefFund(l_iRefFund).qFundCode & " - Unable to Create Cancellation Transaction")
                                    End If
                                End If

                                'CAPITAL REINVEST
                                If l_dReinvest <> 0 Then
                                    If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                                    , True, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , IIf(VarUPReInvASCreation = "True", "CB", "CD"), l_dtRefFund(l_iRefFund).RefFundCode, l_sExchgRate _
                                                                    , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_dtRefFund(l_iRefFund).LastValDate, l_dtRefFund(l_iRefFund).qValDate) _
                                                                    , "CAPT", l_dReinvest, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                                    , l_sReinvestTransactionDescription & " to " & l_dtRefFund(l_iRefFund).RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                                    , l_dtRefFund(l_iRefFund).ExchgRate, Math.Round(l_dReinvest / l_dtRefFund(l_iRefFund).ExchgRate, 2, MidpointRounding.AwayFromZero), l_dReinvest, l_dUnitPrice, l_dUnitPrice, 0 _
                                                                    , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsReInvest), 0, "", False) = True Then
                                        l_ClassSettlementBase = New ClassSettlement
                                        If l_iCreationSettlementLag <> 99 And VarUPAutoSettleCap = True And VarUPReInvASCreation = "True" Then l_ClassSettlementBase.AutoSettle(l_sTranNumber, l_dReinvest, 0, True, l_dtRefFund(l_iRefFund).qValDate, "DDT", "", "Unit Pricing Reinvestment Auto settlement", True)
                                    Else

                                        Throw New Exception(l_dtRefFund(l_iRefFund).qFundCode & " - Unable to Create Reinvestment Transaction")
                                    End If
                                End If
                                'CAPITAL EQUAIZATION CREDIT
                                If l_dEqualCredit <> 0 Then
                                    If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                                    , True, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , "CE", l_dtRefFund(l_iRefFund).RefFundCode, l_sExchgRate _
                                                                    , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_dtRefFund(l_iRefFund).LastValDate, l_dtRefFund(l_iRefFund).qValDate) _
                                                                    , "CAPT", l_dEqualCredit, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                                    , l_sEqualCreditTransactionDescription & " to " & l_dtRefFund(l_iRefFund).RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                                    , l_dtRefFund(l_iRefFund).ExchgRate, Math.Round(l_dEqualCredit / l_dtRefFund(l_iRefFund).ExchgRate, 2, MidpointRounding.AwayFromZero), l_dEqualCredit, l_dUnitPrice, l_dUnitPrice, 0 _
                                                                    , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.EqualCreditUnit), 0, "", False) = False Then
                                        Throw New Exception(l_dtRefFund(l_iRefFund).qFundCode & " - Unable to Create Equalisation Credit Transaction")
                                    End If
                                End If
                                'CAPITAL CONT RED
                                If l_dContRedeem <> 0 Then
                                    If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                                    , True, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , "CF", l_dtRefFund(l_iRefFund).RefFundCode, l_sExchgRate _
                                                                    , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_dtRefFund(l_iRefFund).LastValDate, l_dtRefFund(l_iRefFund).qValDate) _
                                                                    , "CAPT", l_dContRedeem, l_dtRefFund(l_iRefFund).qValDate _
                                                                    , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                                    , l_sContRedeamTransactionDescription & " to " & l_dtRefFund(l_iRefFund).RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                                    , l_dtRefFund(l_iRefFund).ExchgRate, Math.Round(l_dContRedeem / l_dtRefFund(l_iRefFund).ExchgRate, 2, MidpointRounding.AwayFromZero), l_dContRedeem, l_dUnitPrice, l_dUnitPrice, 0 _
                                                                    , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.ContRedeemUnit), 0, "", False) = False Then
                                        Throw New Exception(l_dtRefFund(l_iRefFund).qFundCode & " - Unable to Create Contingent Redemption Transaction")
                                    End If

                                End If
                            Next

                            ' The CalcFlag check comes after that reference row's capital was
                            ' posted, but the exception still rolls all of it back with the rest
                            ' of the scope.
                            If l_dtRefFund(l_iRefFund).CalcFlag = False Then
                                Throw New Exception("The Calculation Flag for " & l_dtRefFund(l_iRefFund).qFundCode & " for date " _
                                                    & l_dtRefFund(l_iRefFund).qValDate.ToString("d") & " is False. Please Re-Generate the Reference Fund " _
                                                     & l_dtRefFund(l_iRefFund).RefFundCode & " for date " & l_dtRefFund(l_iRefFund).qValDate.ToString("d") & ".")
                            End If

                            ' Each processed reference row is flagged closed in memory only; all
                            ' of them are written in one Update after the loop.
                            l_dtRefFund(l_iRefFund).CloseFlag = IIf(l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT, "T", "CT")
                            ' Builds a text such as " F1,F2 Fund(s) Closed" from the reference
                            ' rows' fund codes.
                            If l_sFundCode = "" Then
                                l_sFundCode = " " & l_dtRefFund(l_iRefFund).qFundCode
                            Else
                                l_sFundCode = l_sFundCode & "," & l_dtRefFund(l_iRefFund).qFundCode
                            End If
                        Next
                        l_sFundCode = l_sFundCode & " Fund(s) Closed"
                        ' Update writes the changed CloseFlag of every reference row at once,
                        ' inside the transaction scope.
                        l_daRefFund.Update(l_dtRefFund)
                    End If
                End If
                'IFRS UP
                If l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT And l_sClassType = UPMultiClassType.UPMCT5 Then
                    ' l_sExchgRate still holds the key built from the pricing currency, so the
                    ' stock currency is taken from that key.
                    l_sFundCcy = FendarenUtility.GetFundCurrency(l_row.RefFundCode)
                    l_sStockCurr = FendarenUtility.GetStockCurrency(l_sExchgRate)
                    ' For creation methods "A" and "C", the rate is fetched on the previous
                    ' valuation date with the reference fund's FX source; other methods use the
                    ' row's stored ExchgRate.
                    If l_sUnitBuySell = "A" Or l_sUnitBuySell = "C" Then
                        l_dExchgRate = FendarenUtility.GetExchgRate(l_row.LastValDate, l_sFundCcy, l_sStockCurr, 1, "V", EnumExchgRateSourceIDFX.UnitPricing, _
                                                        l_sSourceCode, l_sMessage, FendarenUtility.GetFundFxSource(l_row.RefFundCode))
                        If Trim(l_sMessage) <> "" Then Throw New Exception(l_sMessage)
                    Else
                        l_dExchgRate = l_row.ExchgRate
                    End If
                    ' Example: ValPriceBF 1.00 at rate 4.5 with rounding 4 gives a unit price of
                    ' 4.5.
                    If l_sUnitBuySell = "A" Or l_sUnitBuySell = "C" Then
                        l_dUnitPrice = Math.Round(CDbl(l_row.ValPriceBF) * l_dExchgRate, l_row.PubPriceRnding, MidpointRounding.AwayFromZero)
                    Else
                        l_dUnitPrice = l_row.BuyPrice
                    End If
                    ' Close cycle, settlement entity and defaulted bank are taken from the
                    ' reference fund and the row's currency.
                    l_iCloseCycle = FendarenUtility.GetCloseCycle(l_row.RefFundCode, l_sExchgRate)
                    l_sSettlementEntity = FendarenUtility.GetPaymetEntity(l_row.RefFundCode, l_row.qCurrencyCode)
                    l_sDefaultedBankCode = FendarenUtility.GetDefaultedBank(l_sSettlementEntity, l_row.qCurrencyCode)
                    ' Same bank-account rule as the master-feeder branch. A row currency that
                    ' differs from the reference fund's needs a flagged account in that currency;
                    ' otherwise the fund's default account is used.
                    If l_row.qCurrencyCode <> l_sFundCcy Then
                        l_sDefaultBankAccNo = FendarenUtility.GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", l_sSettlementEntity _
                                                                   , " AND qCurrencyCode = '" & l_row.qCurrencyCode.Replace("'", "''") & "' AND DefaultedBankFor = 1")
                        If l_sDefaultBankAccNo = "" Or l_sDefaultBankAccNo = "0" Then

                            Throw New Exception("Unable to get defaulted bank account no for " & l_row.RefFundCode _
                                & " for Currency Code " & l_row.qCurrencyCode)
                        End If
                    Else
                        l_sDefaultBankAccNo = l_Tadapter.GetFundDefaultBankAccNo(v_sFundCode)
                    End If



                    '-- extract input details for capital creation and cancellation
                    PopulateInput.Clear()
                    ' Input rows for the row's own fund code and valuation date feed the reference
                    ' fund's capital transactions.
                    PopulateInput = PopulateTa.GetDataByFundCodeNDate(l_row.qFundCode, l_row.qValDate)
                    For l_iPopulateCount = 0 To PopulateInput.Rows.Count - 1
                        Dim l_PopulateRow As DsProGenUp.BoAAAUPricingInputTrnFinalRow
                        l_PopulateRow = PopulateInput(l_iPopulateCount)

                        l_dCreation = PopulateInput.Item(l_iPopulateCount).DollarCreated + PopulateInput.Item(l_iPopulateCount).DollarBonus
                        l_dCancellation = PopulateInput.Item(l_iPopulateCount).DollarRedeem
                        l_dReinvest = PopulateInput.Item(l_iPopulateCount).DollarReinvest
                        l_dEqualCredit = PopulateInput.Item(l_iPopulateCount).EqualCreditAmt
                        l_dContRedeem = PopulateInput.Item(l_iPopulateCount).ContRedeemAmt
                        l_dtCreationSettlementDate = IIf(l_PopulateRow.SettleDate = CDate("01-JAN-3000"), l_dCreationSettlementDate, l_PopulateRow.SettleDate)
                        l_dtCancellationSettlementDate = IIf(l_PopulateRow.SettleDate = CDate("01-JAN-3000"), l_dCancellationSettlementDate, l_PopulateRow.SettleDate)

                        'CAPITAL CREATION
                        If l_dCreation <> 0 Then
                            ' Example: creation 9,000 at l_dExchgRate 4.5 is posted with 2,000 as
                            ' the converted amount and 9,000 as the original amount.
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CB", l_row.RefFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dCreation, l_dtCreationSettlementDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sCreationTransactionDescription & " to " & l_row.RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, Math.Round(l_dCreation / l_dExchgRate, 2, MidpointRounding.AwayFromZero), l_dCreation, l_dUnitPrice, l_dUnitPrice, 0 _
                                                            , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsCreated + l_PopulateRow.UnitsBonus), 0, "", False) = True Then
                                Dim l_ClassSettlement As New ClassSettlement
                                If l_iCreationSettlementLag <> 99 And VarUPAutoSettleCap = True Then l_ClassSettlement.AutoSettle(l_sTranNumber, l_dCreation, 0, True, l_dtCreationSettlementDate, "DDT", "", "Unit Pricing Creation Auto settlement", True)
                            Else

                                Throw New Exception("Unable to Create Creation Transaction")
                            End If
                            ' When FX gain is kept in the class and the currencies differ, two FRX
                            ' events offset each other: the negated amount on the reference fund
                            ' and the positive amount on the class fund. Each carries the amount
                            ' divided by the row's ExchgRate, rounded to two decimals, and settles
                            ' on the capital leg's date with the same auto-settle rule.
                            If l_row.CrCnFXGainInClass = "Yes" And l_sFundCcy <> l_row.qCurrencyCode Then
                                Dim l_ClassFX As New ClassFX
                                ' With three-letter codes, the pair starts with the row currency,
                                ' which differs from l_sFundCcy here. The first event is therefore
                                ' typed "XS" and the second "XP", and both rates become 1 /
                                ' ExchgRate. Example: creation 10,000 at ExchgRate 4 gives
                                ' -10,000/-2,500 on the reference fund and 10,000/2,500 on the
                                ' class fund.
                                Dim l_sCcyPair As String = l_row.qCurrencyCode & "/" & l_sFundCcy
                                l_ClassFX.ExecuteFRXEvt("", l_sTranNumber, IIf(l_sFundCcy = Left(l_sCcyPair, 3), "XP", "XS"), l_row.RefFundCode, l_row.qValDate, l_dtCreationSettlementDate, l_sCcyPair _
                                                        , Left(l_sCcyPair, 3), Right(l_sCcyPair, 3), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.qCurrencyCode, l_sFundCcy), "N/A", -l_dCreation _
                                                        , Math.Round(-l_dCreation / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                        , IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                        , l_row.qFundCode & "|" & l_row.RefFundCode & ": FRX Transaction to Segregate FX GnL in SubClass" _
                                                        , "", 0, IIf(VarUPAutoSettleCap And l_iCreationSettlementLag <> 99, True, False), 1, "", True, "CB")


                                l_ClassFX.ExecuteFRXEvt("", l_sTranNumber, IIf(l_row.qCurrencyCode = Left(l_sCcyPair, 3), "XP", "XS"), l_row.qFundCode, l_row.qValDate, l_dtCreationSettlementDate, l_sCcyPair _
                                                       , Left(l_sCcyPair, 3), Right(l_sCcyPair, 3), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.qCurrencyCode, l_sFundCcy), "N/A", l_dCreation _
                                                       , Math.Round(l_dCreation / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                       , IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                       , l_row.qFundCode & "|" & l_row.RefFundCode & ": FRX Transaction to Segregate FX GnL in SubClass" _
                                                       , "", 0, IIf(VarUPAutoSettleCap And l_iCreationSettlementLag <> 99, True, False), 1, "", True, "CB")


                            End If

                        End If

                        'CAPITAL CANCELLATION
                        If l_dCancellation <> 0 Then
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CC", l_row.RefFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dCancellation, l_dtCancellationSettlementDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sCancellationTransactionDescription & " to " & l_row.RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, Math.Round(l_dCancellation / l_dExchgRate, 2, MidpointRounding.AwayFromZero), l_dCancellation, l_dUnitPrice, l_dUnitPrice, 0 _
                                                            , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsRedeem), 0, "", False) = True Then
                                Dim l_ClassSettlement As New ClassSettlement
                                If l_iCancellationSettleLag <> 99 And VarUPAutoSettleCap = True Then l_ClassSettlement.AutoSettle(l_sTranNumber, l_dCancellation, 0, True, l_dtCancellationSettlementDate, "DDT", "", "Unit Pricing Cancellation Auto settlement", True)
                            Else

                                Throw New Exception("Unable to Create Cancellation Transaction")
                            End If
                            ' Cancellation uses the same offsetting pair, tagged "CC" and dated on
                            ' the cancellation settlement date.
                            If l_row.CrCnFXGainInClass = "Yes" And l_sFundCcy <> l_row.qCurrencyCode Then
                                Dim l_ClassFX As New ClassFX
                                Dim l_sCcyPair As String = l_row.qCurrencyCode & "/" & l_sFundCcy
                                l_ClassFX.ExecuteFRXEvt("", l_sTranNumber, IIf(l_sFundCcy = Left(l_sCcyPair, 3), "XP", "XS"), l_row.RefFundCode, l_row.qValDate, l_dtCancellationSettlementDate, l_sCcyPair _
                                                         , Left(l_sCcyPair, 3), Right(l_sCcyPair, 3), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.qCurrencyCode, l_sFundCcy), "N/A", -l_dCancellation _
                                                         , Math.Round(-l_dCancellation / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                         , IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                         , l_row.qFundCode & "|" & l_row.RefFundCode & ": FRX Transaction to Segregate FX GnL in SubClass" _
                                                         , "", 0, IIf(VarUPAutoSettleCap And l_iCancellationSettleLag <> 99, True, False), 1, "", True, "CC")
                                l_ClassFX.ExecuteFRXEvt("", l_sTranNumber, IIf(l_row.qCurrencyCode = Left(l_sCcyPair, 3), "XP", "XS"), l_row.qFundCode, l_row.qValDate, l_dtCancellationSettlementDate, l_sCcyPair _
                                    , Left(l_sCcyPair, 3), Right(l_sCcyPair, 3), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.qCurrencyCode, l_sFundCcy), "N/A", l_dCancellation _
                                    , Math.Round(l_dCancellation / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                    , IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                    , l_row.qFundCode & "|" & l_row.RefFundCode & ": FRX Transaction to Segregate FX GnL in SubClass" _
                                    , "", 0, IIf(VarUPAutoSettleCap And l_iCancellationSettleLag <> 99, True, False), 1, "", True, "CC")

                            End If

                        End If

                        'CAPITAL REINVEST
                        If l_dReinvest <> 0 Then
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , IIf(VarUPReInvASCreation = "True", "CB", "CD"), l_row.RefFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dReinvest, l_row.qValDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sReinvestTransactionDescription & " to " & l_row.RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, Math.Round(l_dReinvest / l_dExchgRate, 2, MidpointRounding.AwayFromZero), l_dReinvest, l_dUnitPrice, l_dUnitPrice, 0 _
                                                            , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.UnitsReInvest), 0, "", False) = True Then
                                Dim l_ClassSettlement As New ClassSettlement
                                If l_iCreationSettlementLag <> 99 And VarUPAutoSettleCap = True And VarUPReInvASCreation = "True" Then l_ClassSettlement.AutoSettle(l_sTranNumber, l_dReinvest, 0, True, l_row.qValDate, "DDT", "", "Unit Pricing Reinvestment Auto settlement", True)
                            Else
                                Throw New Exception("Unable to Create Reinvestment Transaction")
                            End If


                            ' Reinvestment FX is booked only when reinvestment counts as creation.
                            ' It is tagged "CD", and the valuation date serves as both trade and
                            ' settlement date.
                            If l_row.CrCnFXGainInClass = "Yes" And l_sFundCcy <> l_row.qCurrencyCode And VarUPReInvASCreation = "True" Then
                                Dim l_ClassFX As New ClassFX
                                Dim l_sCcyPair As String = l_row.qCurrencyCode & "/" & l_sFundCcy
                                l_ClassFX.ExecuteFRXEvt("", l_sTranNumber, IIf(l_sFundCcy = Left(l_sCcyPair, 3), "XP", "XS"), l_row.RefFundCode, l_row.qValDate, l_row.qValDate, l_sCcyPair _
                                                       , Left(l_sCcyPair, 3), Right(l_sCcyPair, 3), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.qCurrencyCode, l_sFundCcy), "N/A", -l_dReinvest _
                                                       , Math.Round(-l_dReinvest / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                       , IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                                       , l_row.qFundCode & "|" & l_row.RefFundCode & ": FRX Transaction to Segregate FX GnL in SubClass" _
                                                       , "", 0, IIf(VarUPAutoSettleCap And l_iCreationSettlementLag <> 99, True, False), 1, "", True, "CD")
                                l_ClassFX.ExecuteFRXEvt("", l_sTranNumber, IIf(l_row.qCurrencyCode = Left(l_sCcyPair, 3), "XP", "XS"), l_row.qFundCode, l_row.qValDate, l_row.qValDate, l_sCcyPair _
                                    , Left(l_sCcyPair, 3), Right(l_sCcyPair, 3), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.qCurrencyCode, l_sFundCcy), "N/A", l_dReinvest _
                                    , Math.Round(l_dReinvest / l_row.ExchgRate, 2, MidpointRounding.AwayFromZero), IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                    , IIf(l_sFundCcy = Left(l_sCcyPair, 3), l_row.ExchgRate, 1 / l_row.ExchgRate) _
                                    , l_row.qFundCode & "|" & l_row.RefFundCode & ": FRX Transaction to Segregate FX GnL in SubClass" _
                                    , "", 0, IIf(VarUPAutoSettleCap And l_iCreationSettlementLag <> 99, True, False), 1, "", True, "CD")


                            End If

                        End If
                        'CAPITAL EQUAIZATION CREDIT
                        If l_dEqualCredit <> 0 Then
                            ' Equalisation credit and contingent redemption are posted without FX
                            ' segregation events.
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CE", l_row.RefFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dEqualCredit, l_row.qValDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sEqualCreditTransactionDescription & " to " & l_row.RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, Math.Round(l_dEqualCredit / l_dExchgRate, 2, MidpointRounding.AwayFromZero), l_dEqualCredit, l_dUnitPrice, l_dUnitPrice, 0 _
                                                            , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.EqualCreditUnit), 0, "", False) = False Then

                                Throw New Exception("Unable to Create Equalisation Credit Transaction")
                            End If

                        End If
                        'CAPITAL CONT RED
                        If l_dContRedeem <> 0 Then
                            If l_ClassCapital.ExecuteCapModule(True, "", l_iCloseCycle _
                                                            , True, l_row.qValDate _
                                                            , "CF", l_row.RefFundCode, l_sExchgRate _
                                                            , IIf(VarUPInputTm1CrMthdA And l_sUnitBuySell = "A", l_row.LastValDate, l_row.qValDate) _
                                                            , "CAPT", l_dContRedeem, l_row.qValDate _
                                                            , l_sDefaultBankAccNo, FendarenUtility.G_dtSysNow _
                                                            , l_sContRedeamTransactionDescription & " to " & l_row.RefFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name _
                                                            , l_dExchgRate, Math.Round(l_dContRedeem / l_dExchgRate, 2, MidpointRounding.AwayFromZero), l_dContRedeem, l_dUnitPrice, l_dUnitPrice, 0 _
                                                            , l_sDefaultedBankCode, "CSH", l_sTranNumber, "", "", CDbl(l_PopulateRow.ContRedeemUnit), 0, "", False) = False Then

                                Throw New Exception("Unable to Create Contingent Redemption Transaction")
                            End If

                        End If
                    Next

                End If

                'IFRS9 CLASS END

                'Customer Switch FX Booking for customer and feeder class
                If l_row.UPMethod = EnumUPMethod.UP_SPV_CONTRACT And l_sClassType = UPMultiClassType.UPMCT4 Then
                    ' UPMCT4 SPV funds book an FX deal for each customer switch between funds of
                    ' different currencies, using the bank defaulted for this fund's settlement
                    ' entity and currency.
                    Dim l_sFromFundCcy As String
                    Dim l_sToFundCcy As String
                    Dim l_daClassFX As New ClassFX
                    Dim l_dtSwitch As New DsProGenUp.BoAAAUPricingSwitchTrnDataTable
                    Dim l_daSwitch As New DsProGenUpTableAdapters.BoAAAUPricingSwitchTrnTableAdapter
                    Dim l_iCount As Integer
                    Dim l_sDefaultedBank As String
                    l_sSettlementEntity = FendarenUtility.GetPaymetEntity(l_row.qFundCode, l_row.qCurrencyCode)
                    l_sDefaultedBank = FendarenUtility.GetDefaultedBank(l_sSettlementEntity, l_row.qCurrencyCode)

                    l_daSwitch.Connection = FendarenCommon.GetConnection
                    ' Switch rows are fetched by reference fund and valuation date; switches
                    ' between funds of the same currency are skipped.
                    l_dtSwitch = l_daSwitch.GetDataByRefFundNDate(l_row.qValDate, l_row.qFundCode)
                    For l_iCount = 0 To l_dtSwitch.Rows.Count - 1
                        l_sFromFundCcy = FendarenUtility.GetFundCurrency(l_dtSwitch.Item(l_iCount).FundFrom)
                        l_sToFundCcy = FendarenUtility.GetFundCurrency(l_dtSwitch.Item(l_iCount).FundTo)
                        'If is cross currency, to book the FX swap.
                        If l_sToFundCcy <> l_sFromFundCcy Then
                            ' Amounts are taken as absolute values and the switch rate fills both
                            ' rate arguments. The type is "XP" when the from-fund currency leads
                            ' the pair and "XS" otherwise. No transaction number is passed, and
                            ' settlement follows VarUPAutoSettleCap alone.
                            l_daClassFX.ExecuteFRXEvt("", "", _
                                            IIf(l_sFromFundCcy = Left(l_dtSwitch.Item(l_iCount).qCurrencyPair, 3), "XP", "XS") _
                                            , l_dtSwitch.Item(l_iCount).RefFundCode, l_dtSwitch.Item(l_iCount).qValDate _
                                            , l_dtSwitch.Item(l_iCount).qValDate, l_dtSwitch.Item(l_iCount).qCurrencyPair _
                                            , l_sFromFundCcy, l_sToFundCcy _
                                            , IIf(l_sFromFundCcy = Left(l_dtSwitch.Item(l_iCount).qCurrencyPair, 3), l_sToFundCcy, l_sFromFundCcy) _
                                            , l_sDefaultedBank, Math.Abs(l_dtSwitch.Item(l_iCount).AmountFrom), Math.Abs(l_dtSwitch.Item(l_iCount).AmountTo) _
                                            , l_dtSwitch.Item(l_iCount).SwitchExRate, l_dtSwitch.Item(l_iCount).SwitchExRate _
                                            , "FX Transaction for switching from " & l_dtSwitch.Item(l_iCount).FundFrom _
                                            & " to " & l_dtSwitch.Item(l_iCount).FundTo, "", 0 _
                                         , VarUPAutoSettleCap, 1, "", False, "")
                        End If
                    Next
                End If

                ' The parent row is flagged closed only after every posting succeeded, and the
                ' Update writes it inside the same scope.
                l_row.CloseFlag = "T"
                tada.Update(tdbCommom)
                Dim l_daClass As New DsProGenUpTableAdapters.spUPCloseFundAddProcessTableAdapter

                l_daClass.Connection = FendarenCommon.GetConnection

                ' The follow-up stored procedure runs through the adapter's GetData with the date,
                ' fund, caller identity and company ID; its result is not read.
                l_daClass.GetData(v_dtValDate, v_sFundCode, System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, g_CompanyID)
                ' Pricing rows of the fund at l_dtHistNav are deleted before UpdUnitPricing is
                ' rerun for that date. For UPMCT5 funds they are only deleted.
                tada.DeleteByValDateByFund(l_dtHistNav, v_sFundCode)
                If l_sClassType <> UPMultiClassType.UPMCT5 Then
                    Call UpdUnitPricing(l_dtHistNav, v_sFundCode, True, "", "")
                End If
                ' A RollTB failure with the message "no record found" is tolerated. Any other
                ' failure is rethrown as a new Exception carrying only the message, which still
                ' aborts the scope.
                Try
                    o_ClassAccounting.RollTB(v_dtValDate, v_sFundCode, 0)
                Catch ex As Exception
                    If ex.Message <> "no record found" Then
                        Throw New Exception(ex.Message)
                    End If
                End Try
                'updating unit price
                Dim o_ClassSODEOD As New ClassSODEOD
                ' NAV is rolled last, after the trial balance, for the same fund and date.
                o_ClassSODEOD.RollNav(0, v_dtValDate, v_sFundCode, "", "", 0)
                ' l_sSuccessMessage starts empty, so the result reads " <fund> Fund Closed" with a
                ' leading space.
                l_sSuccessMessage = l_sSuccessMessage & " " & v_sFundCode & " Fund Closed"

            Else
                '-- following is error if there is no record
                Throw New Exception(FendarenMsg.GetMessage(FendarenMsg.MessageType.no_record_found, v_sFundCode))

            End If
            ' Complete is reached only when no exception escaped. Without it, disposing the scope
            ' at End Using rolls everything back.
            l_tsScomScope.Complete()
        End Using
        ' Assigned after the Using block, so the scope is disposed, and committed when it owns the
        ' transaction, before the message is returned.
        CloseFund = l_sSuccessMessage
    End Function


#End Region


End Class
End Namespace
