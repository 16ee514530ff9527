' Manages the agency month-end close and agent payment records by driving typed table adapters,
' most of which call stored procedures on the connection from FendarenCommon.GetConnection.
' MonthEndExecution runs one named close step inside a serializable transaction and then advances
' the stored close sequence. The history generators (account, override, trailer) and
' RollAgentPayment all take a close date and the previous close date, and the override, trailer
' and payment paths finish through UpdateAgentAccountFields with a single roll flag set. Payment
' entry, reversal and reference edits write _AgentPaymentTrn rows, and entry and reversal then
' re-roll each affected agent's payment figures. The current service caller's identity name is
' stamped on every write.
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassAgency

    ''' <summary>
    ''' Runs exactly one close step chosen by v_sRootScript and then stores v_iSeq + 1 as
    ''' AgencyCurrCloseSeq. For example, v_iSeq = 3 with "EomAgentOverrideCalc" generates override
    ''' history and sets the sequence to 4. An unmatched script name runs no step and leaves the
    ''' sequence unchanged, but the scope still completes.
    ''' </summary>
    Public Sub MonthEndExecution(ByVal v_sRootScript As String, ByVal v_iSeq As Integer, _
                                 ByVal v_dtCloseDate As Date, ByVal v_dtLastCloseDate As Date, _
                                 ByRef r_sWarningMsg As String)

        ' Serializable isolation and a ten-minute timeout apply to the whole step. This ensures
        ' that the step's writes and the sequence update commit or roll back together.
        Dim TxSetting As New TransactionOptions
        Dim tsTimeout As New TimeSpan(0, 10, 0)
        TxSetting.IsolationLevel = Transactions.IsolationLevel.Serializable
        TxSetting.Timeout = tsTimeout
        ' Required joins any ambient transaction, so a caller's scope also governs this step.
        Using scope As New TransactionScope(TransactionScopeOption.Required, TxSetting)
            Select Case v_sRootScript
                Case "EomAgentCommPair"
                    ' The step's own work runs before the sequence update. If it throws, Complete
                    ' is never reached and the sequence does not advance, so the same step can be
                    ' run again.
                    CreateAgentPair(v_dtCloseDate, "%%")
                    UpdateCurrCloseSequence(v_iSeq + 1)
                Case "EomAgentAccHstCalculation"
                    GenerateAgentAccHstSub(v_dtCloseDate, v_dtLastCloseDate, "%%")
                    UpdateCurrCloseSequence(v_iSeq + 1)
                Case "EomAgentOverrideCalc"
                    GenerateAgentOverrideHistory(v_dtCloseDate, v_dtLastCloseDate, "%%")
                    UpdateCurrCloseSequence(v_iSeq + 1)
                Case "EomAgentTrailerCalc"
                    GenerateAgentTrailerHst(v_dtCloseDate, v_dtLastCloseDate, "%%", "%%")
                    UpdateCurrCloseSequence(v_iSeq + 1)
                Case "EomRollAgentPayment"
                    RollAgentPayment(v_dtCloseDate, v_dtLastCloseDate, "%%")
                    UpdateCurrCloseSequence(v_iSeq + 1)
                ' This is the only step that records the new close date. GenerateAgentAccountHst
                ' later reads that date back through GetLastAvailableDate.
                Case "EomUpdateClosingDate"
                    UpdateClosingDate(v_dtCloseDate)
                    UpdateCurrCloseSequence(v_iSeq + 1)
            End Select
            ' Without Complete, disposing the scope rolls back both the step and the sequence
            ' change.
            scope.Complete()
        End Using
    End Sub

    ''' <summary>
    ''' Recomputes agent history for one date outside the month-end sequence. Each boolean switches
    ''' one stage on or off, and the stages run in a fixed order: account, override, trailer, then
    ''' payment roll.
    ''' </summary>
    Public Sub GenerateAgentAccountHst(ByVal v_Date As Date, Optional ByVal ov_sAgentCode As String = "%%", Optional ByVal ov_sFundCode As String = "%%", _
                                       Optional ByVal ov_bAgentAcc As Boolean = True, _
                                       Optional ByVal ov_bAgentOvr As Boolean = True, _
                                       Optional ByVal ov_bAgentTrailer As Boolean = True, _
                                       Optional ByVal ov_bAgentPmt As Boolean = True)


        Dim taAgencyCloseDate As New DsProAgyBoTableAdapters._AgencyClosingDateHstTableAdapter
        taAgencyCloseDate.Connection = FendarenCommon.GetConnection
        Dim dtAgencyCloseDate As New DsProAgyBo._AgencyClosingDateHstDataTable
        Dim dtrowAgencyCloseDate As DsProAgyBo._AgencyClosingDateHstRow
        Dim dtLastClosedate As Date
        ' Looks up the last close date for v_Date. The code expects at least one row, and with
        ' none the (0) index access throws before any stage runs.
        dtAgencyCloseDate = taAgencyCloseDate.GetLastAvailableDate(v_Date)
        dtLastClosedate = dtAgencyCloseDate(0).ClosingDate
        If ov_bAgentAcc = True Then
            GenerateAgentAccHstSub(v_Date, dtLastClosedate, ov_sAgentCode)
        End If
        If ov_bAgentOvr = True Then
            GenerateAgentOverrideHistory(v_Date, dtLastClosedate, ov_sAgentCode)
        End If
        If ov_bAgentTrailer = True Then
            GenerateAgentTrailerHst(v_Date, dtLastClosedate, ov_sAgentCode, ov_sFundCode)
        End If
        If ov_bAgentPmt = True Then
            RollAgentPayment(v_Date, dtLastClosedate, ov_sAgentCode)
        End If
    End Sub

    ''' <summary>
    ''' The stored procedure builds override history for the period between the two dates. The
    ''' method then rolls only the override figures: the flags passed are override True, trailer
    ''' False, payment False.
    ''' </summary>
    Public Sub GenerateAgentOverrideHistory(ByVal v_dtValDate As Date, _
                                            ByVal v_dtLstMonthDat As Date, _
                                            ByVal v_sAgentCode As String)
        Dim taAgentOverride As New DsProAgyBoTableAdapters.sp_GenerateAgentOverridingHstTableAdapter
        taAgentOverride.Connection = FendarenCommon.GetConnection

        ' The caller's identity name is passed so the procedure can stamp the rows it writes.
        taAgentOverride.GetAgentOverridingData(v_dtValDate, v_dtLstMonthDat, v_sAgentCode, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        UpdateAgentAccountFields(v_dtValDate, v_dtLstMonthDat, v_sAgentCode, True, False, False)
    End Sub


    ''' <summary>
    ''' Builds trailer history for an agent and fund filter under the current company, then rolls
    ''' only the trailer figures.
    ''' </summary>
    Public Sub GenerateAgentTrailerHst(ByVal v_dtValDate As Date, ByVal v_dtLstMonthDate As Date, _
                                       ByVal v_sAgentCode As String, Optional ByVal v_sFundCode As String = "%%")
        Dim taAgentTrailer As New DsProAgyBoTableAdapters.sp_GenerateAgentTrailerHistTableAdapter
        taAgentTrailer.Connection = FendarenCommon.GetConnection

        taAgentTrailer.GenerateAgentTrailerHst(v_dtValDate, v_dtLstMonthDate, ServiceSecurityContext.Current.PrimaryIdentity.Name, v_sAgentCode, _
                                               v_sFundCode, g_CompanyID)
        UpdateAgentAccountFields(v_dtValDate, v_dtLstMonthDate, v_sAgentCode, False, True, False)

    End Sub

    ''' <summary>
    ''' Only the stored procedure is called, and it receives the company and a Nothing final
    ''' argument. Unlike the override and trailer paths, no UpdateAgentAccountFields roll follows.
    ''' </summary>
    Public Sub GenerateAgentAccHstSub(ByVal v_stDate As Date, ByVal v_dtLstCloseDate As Date, ByVal ov_sAgentCode As String)
        '//---------------------------------------------------------------------------
        '// Objective: Generate Agent Account Movement record.
        '//---------------------------------------------------------------------------

        'Create data table for 
        Dim taAgentAccHst As New DsProAgyBoTableAdapters.sp_GenAgentAccountHistTableAdapter
        Dim dtAgentAccHst As New DsProAgyBo.sp_GenAgentAccountHistDataTable
        Dim dtrowAgentAccHst As DsProAgyBo.sp_GenAgentAccountHistRow
        taAgentAccHst.Connection = FendarenCommon.GetConnection

        ' The returned table is discarded; the call is made only for what the procedure does on
        ' the server.
        taAgentAccHst.GetData(v_stDate, v_dtLstCloseDate, ov_sAgentCode, ServiceSecurityContext.Current.PrimaryIdentity.Name, g_CompanyID, Nothing)

    End Sub

    ''' <summary>
    ''' Despite its name, v_sAgentComCat receives the "%%" filter from MonthEndExecution. It is
    ''' passed to the pair-creation procedure together with the close date.
    ''' </summary>
    Public Sub CreateAgentPair(ByVal v_stDate As Date, ByVal v_sAgentComCat As String)

        Dim taAgentPair As New DsProAgyBoTableAdapters.sp_CreateAgentPairTableAdapter
        taAgentPair.Connection = FendarenCommon.GetConnection

        taAgentPair.GetData(v_stDate, v_sAgentComCat, ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Sub

    ''' <summary>
    ''' Shared roll entry point for the other methods. Each caller sets exactly one of the three
    ''' flags, so a single call re-rolls one kind of figure between v_dtLstCloseDate and v_Date.
    ''' </summary>
    Public Sub UpdateAgentAccountFields(ByVal v_Date As Date, ByVal v_dtLstCloseDate As Date, ByVal v_sAgentCode As String, _
                                   ByVal v_bRollOvr As Boolean, _
                                   ByVal v_bRollTrailer As Boolean, ByVal v_bRollPmt As Boolean)
        Dim taAgentRoll As New DsProAgyBoTableAdapters.sp_RollAgentCommTableAdapter
        Dim dtAgentRoll As New DsProAgyBo.sp_RollAgentCommDataTable
        taAgentRoll.Connection = FendarenCommon.GetConnection


        taAgentRoll.GetData(v_Date, v_dtLstCloseDate, v_sAgentCode, ServiceSecurityContext.Current.PrimaryIdentity.Name, _
                            v_bRollOvr, v_bRollTrailer, v_bRollPmt, g_CompanyID, Nothing)
    End Sub

    ''' <summary>
    ''' Loads the "AGENCY" settings and overwrites the value of every row named AgencyCurrCloseSeq.
    ''' The changes are then written back in one Update. If no row has that name, nothing changes.
    ''' </summary>
    Private Sub UpdateCurrCloseSequence(ByVal v_iCurrSeq As Integer)
        Dim taCloseSetting As New dsClSettingTableAdapters._SettingTableAdapter
        Dim dtCloseSetting As New dsClSetting._SettingDataTable
        taCloseSetting.Connection = FendarenCommon.GetConnection

        dtCloseSetting = taCloseSetting.GetDataByType("AGENCY")

        For i = 0 To dtCloseSetting.Rows.Count - 1
            If dtCloseSetting(i).S_Name = "AgencyCurrCloseSeq" Then
                ' The integer is assigned to S_Value, so the stored form depends on that column's
                ' type.
                dtCloseSetting(i).S_Value = v_iCurrSeq
            End If
        Next
        taCloseSetting.Update(dtCloseSetting)
    End Sub

    ''' <summary>
    ''' Builds a new row holding only ClosingDate. Because the row is in the Added state, Update
    ''' issues an insert, so each call appends a closing-date history entry.
    ''' </summary>
    Private Sub UpdateClosingDate(ByVal v_dtCloseDate As Date)
        Dim taClosingDate As New DsProAgyBoTableAdapters._AgencyClosingDateHstTableAdapter
        taClosingDate.Connection = FendarenCommon.GetConnection
        Dim dtClosingDate As New DsProAgyBo._AgencyClosingDateHstDataTable
        Dim drClosingDate As DsProAgyBo._AgencyClosingDateHstRow
        drClosingDate = dtClosingDate.New_AgencyClosingDateHstRow
        drClosingDate.ClosingDate = v_dtCloseDate
        dtClosingDate.Rows.Add(drClosingDate)
        taClosingDate.Update(dtClosingDate)
    End Sub

    ''' <summary>
    ''' Returns the CommAmount of the first row from the procedure, or 0 when it returns no rows.
    ''' For example, an empty result gives 0.0 rather than an error.
    ''' </summary>
    Public Function CalcAgentBaseComm(ByVal v_dtDate As Date, ByVal v_sFundCode As String, _
                                       ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dSalesCharge As Double, _
                                       ByVal v_sCurr As String) As Double
        Dim dReturn As Double = 0
        '//---------------------------------------------------------------------------
        '// Objective: Calculate Agent Base Comm.
        '//---------------------------------------------------------------------------
        Dim taAgyAcc As New DsProAgyBoTableAdapters.spCalcAgentBaseCommTableAdapter
        taAgyAcc.Connection = FendarenCommon.GetConnection
        Dim dtAgyAcc As New DsProAgyBo.spCalcAgentBaseCommDataTable


        dtAgyAcc = taAgyAcc.GetData(v_dtDate, v_sFundCode, v_dGrossProceed, v_dNetProceed, v_dSalesCharge, v_sCurr)

        If dtAgyAcc.Rows.Count > 0 Then   'Agent comm base exist
            dReturn = dtAgyAcc(0).CommAmount
        End If

        Return dReturn
    End Function

    ''' <summary>
    ''' Follows the same pattern as CalcAgentBaseComm. It returns the first row's SalesCharge, or 0
    ''' when the procedure yields nothing.
    ''' </summary>
    Public Function CalcCapitalInjSalesCharge(ByVal v_dtDate As Date, ByVal v_sFundCode As String, _
                                       ByVal v_dGrossProceed As Double, _
                                       ByVal v_sCurr As String) As Double
        Dim dReturn As Double = 0
        '//---------------------------------------------------------------------------
        '// Objective: Calculate Capital Injection Sales Charge.
        '//---------------------------------------------------------------------------
        Dim taAgyAcc As New DsProAgyBoTableAdapters.spCalcCapitalInjSalesChargeTableAdapter
        taAgyAcc.Connection = FendarenCommon.GetConnection
        Dim dtAgyAcc As New DsProAgyBo.spCalcCapitalInjSalesChargeDataTable


        dtAgyAcc = taAgyAcc.GetData(v_dtDate, v_sFundCode, v_dGrossProceed, v_sCurr)

        If dtAgyAcc.Rows.Count > 0 Then   'Sales charge exist
            dReturn = dtAgyAcc(0).SalesCharge
        End If

        Return dReturn
    End Function


    ''' <summary>
    ''' Turns each input row into a new payment transaction, inserts them all, then re-rolls payment
    ''' figures for each row's agent, all in one transaction. The input must contain the columns
    ''' qAgentCode, AmountPaid, Tax, TaxRate, NetAmountPaid, PaymentRef, Currency and BankAccNo.
    ''' </summary>
    Public Sub AddAgentPayment(ByVal v_DT As Data.DataTable, ByVal v_dtPaymentDate As Date, ByVal v_dtCloseDate As Date)
        Dim taAgyPmtTrn As New DsProAgyBoTableAdapters._AgentPaymentTrnTableAdapter
        taAgyPmtTrn.Connection = FendarenCommon.GetConnection

        Dim dtAgyPmtTrn As New DsProAgyBo._AgentPaymentTrnDataTable
        Dim dtRowAgyPmtTrn As DsProAgyBo._AgentPaymentTrnRow
        taAgyPmtTrn.Connection = FendarenCommon.GetConnection

        Using sc As New Transactions.TransactionScope

            For i = 0 To v_DT.Rows.Count - 1
                dtRowAgyPmtTrn = dtAgyPmtTrn.New_AgentPaymentTrnRow
                ' Each row draws its own "PMT" transaction number and "INV" voucher number, so
                ' every input row consumes one of each.
                dtRowAgyPmtTrn.qTranID = FendarenUtility.RiskkRunNo(g_CompanyID, "PMT")
                dtRowAgyPmtTrn.qProcessDate = FendarenUtility.GetBoBizDate(0, 0)
                dtRowAgyPmtTrn.qAgentCode = v_DT(i).Item("qAgentCode")
                dtRowAgyPmtTrn.CloseDate = v_dtCloseDate
                dtRowAgyPmtTrn.Amount = v_DT(i).Item("AmountPaid")
                dtRowAgyPmtTrn.Tax = v_DT(i).Item("Tax")
                dtRowAgyPmtTrn.TaxRate = v_DT(i).Item("TaxRate")
                dtRowAgyPmtTrn.NetAmount = v_DT(i).Item("NetAmountPaid")
                dtRowAgyPmtTrn.PaymentDate = v_dtPaymentDate
                ' New payments start unreversed, with flag 0 and this fixed date.
                ' RevAgentPaymentByTranID later replaces them with the real reversal date and flag
                ' 1.
                dtRowAgyPmtTrn.ReversalDate = "01-JAN-3000"
                dtRowAgyPmtTrn.PaymentRef = v_DT(i).Item("PaymentRef")
                dtRowAgyPmtTrn.ReversalFlag = 0
                dtRowAgyPmtTrn.Currency = v_DT(i).Item("Currency")
                dtRowAgyPmtTrn.VoucherNo = FendarenUtility.RiskkRunNo(g_CompanyID, "INV")
                dtRowAgyPmtTrn.qBankAccount = v_DT(i).Item("BankAccNo")
                dtRowAgyPmtTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                dtRowAgyPmtTrn.KeyInDate = FendarenUtility.G_dtSysNow
                dtAgyPmtTrn.Rows.Add(dtRowAgyPmtTrn)
            Next
            ' All rows are inserted before any roll runs, so the rolls see the new payments.
            taAgyPmtTrn.Update(dtAgyPmtTrn)

            'Payroll roll
            For i = 0 To v_DT.Rows.Count - 1
                ' The roll runs once per input row, so an agent listed in several rows is rolled
                ' several times. Each roll uses the last close date on or before the payment date.
                RollAgentPayment(v_dtPaymentDate, FendarenUtility.GetAgencyLstCLoseDate(v_dtPaymentDate), v_DT(i).Item("qAgentCode"))
            Next
            sc.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Reverses every qTranID in the table inside one scope. A failure on any row therefore rolls
    ''' back all reversals, including the nested payment rolls.
    ''' </summary>
    Public Sub RevAgentPayment(ByVal v_DT As Data.DataTable, ByVal v_dtRevDate As Date)

        Using sc As New Transactions.TransactionScope
            For i = 0 To v_DT.Rows.Count - 1
                RevAgentPaymentByTranID(v_DT(i).Item("qTranID"), v_dtRevDate)
            Next
            sc.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Reversal does nothing unless exactly one transaction matches v_sTranID. When one matches,
    ''' the original is marked reversed and a mirror row is added.
    ''' </summary>
    Public Sub RevAgentPaymentByTranID(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)
        Dim taAgyPmtTrn As New DsProAgyBoTableAdapters._AgentPaymentTrnTableAdapter
        taAgyPmtTrn.Connection = FendarenCommon.GetConnection

        Dim dtAgyPmtTrn As New DsProAgyBo._AgentPaymentTrnDataTable
        Dim drowPmtTrn As DsProAgyBo._AgentPaymentTrnRow
        taAgyPmtTrn.Connection = FendarenCommon.GetConnection

        '//Update existing row
        dtAgyPmtTrn = taAgyPmtTrn.GetDataByTranID(v_sTranID)
        If dtAgyPmtTrn.Rows.Count = 1 Then
            drowPmtTrn = dtAgyPmtTrn(0)
            drowPmtTrn.ReversalDate = v_dtRevDate
            drowPmtTrn.ReversalFlag = 1
            drowPmtTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            drowPmtTrn.KeyInDate = FendarenUtility.G_dtSysNow()

            '//Insert reverse row
            Dim drowRev As DsProAgyBo._AgentPaymentTrnRow
            drowRev = dtAgyPmtTrn.New_AgentPaymentTrnRow
            ' The mirror's ID is the original ID with "R" appended, so a transaction "X" gets the
            ' reversal "XR".
            drowRev.qTranID = dtAgyPmtTrn(0).qTranID + "R"
            drowRev.qProcessDate = FendarenUtility.GetBoBizDate(0, 0)
            drowRev.qAgentCode = dtAgyPmtTrn(0).qAgentCode
            drowRev.CloseDate = dtAgyPmtTrn(0).CloseDate
            ' Only Amount and NetAmount are negated; Tax and TaxRate are copied unchanged. For
            ' example, Amount 500 becomes -500 while Tax stays as it was.
            drowRev.Amount = -1 * dtAgyPmtTrn(0).Amount
            drowRev.NetAmount = -1 * dtAgyPmtTrn(0).NetAmount
            drowRev.TaxRate = dtAgyPmtTrn(0).TaxRate
            drowRev.Tax = dtAgyPmtTrn(0).Tax
            ' The dates are swapped: the mirror's PaymentDate is the reversal date, and its
            ' ReversalDate is the original payment date.
            drowRev.PaymentDate = v_dtRevDate
            drowRev.ReversalDate = dtAgyPmtTrn(0).PaymentDate
            drowRev.PaymentRef = dtAgyPmtTrn(0).PaymentRef
            drowRev.ReversalFlag = 1
            drowRev.Currency = dtAgyPmtTrn(0).Currency
            drowRev.VoucherNo = dtAgyPmtTrn(0).VoucherNo
            drowRev.qBankAccount = dtAgyPmtTrn(0).qBankAccount
            drowRev.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            drowRev.KeyInDate = FendarenUtility.G_dtSysNow()
            dtAgyPmtTrn.Rows.Add(drowRev)
            ' One Update both modifies the original row and inserts the mirror.
            taAgyPmtTrn.Update(dtAgyPmtTrn)
            '//Payroll roll
            RollAgentPayment(v_dtRevDate, FendarenUtility.GetAgencyLstCLoseDate(v_dtRevDate), dtAgyPmtTrn(0).qAgentCode)
        End If
    End Sub

    ''' <summary>
    ''' Thin wrapper that calls UpdateAgentAccountFields with only the payment flag set. The
    ''' month-end, add-payment and reversal paths all use it.
    ''' </summary>
    Public Sub RollAgentPayment(ByVal v_dtCloseDate As Date, ByVal v_dtLstMthCloseDate As Date, ByVal v_sAgentCode As String)
        UpdateAgentAccountFields(v_dtCloseDate, v_dtLstMthCloseDate, v_sAgentCode, False, False, True)
    End Sub

    ''' <summary>
    ''' Sets PaymentRef on each listed transaction that matches exactly one stored row. Each row is
    ''' saved by its own Update, with no transaction scope here, so rows already saved stay saved if
    ''' a later one fails.
    ''' </summary>
    Public Sub UpdateAgentPmtReference(ByVal v_DT As Data.DataTable)
        Dim taAgyPmtTrn As New DsProAgyBoTableAdapters._AgentPaymentTrnTableAdapter
        taAgyPmtTrn.Connection = FendarenCommon.GetConnection

        Dim dtAgyPmtTrn As New DsProAgyBo._AgentPaymentTrnDataTable
        Dim drowPmtTrn As DsProAgyBo._AgentPaymentTrnRow
        taAgyPmtTrn.Connection = FendarenCommon.GetConnection

        For i = 0 To v_DT.Rows.Count - 1
            '//Update existing row
            dtAgyPmtTrn.Clear()
            dtAgyPmtTrn = taAgyPmtTrn.GetDataByTranID(v_DT(i).Item("qTranID"))
            If dtAgyPmtTrn.Rows.Count = 1 Then
                drowPmtTrn = dtAgyPmtTrn(0)
                drowPmtTrn.PaymentRef = v_DT(i).Item("PaymentRef")
                drowPmtTrn.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                drowPmtTrn.KeyInDate = FendarenUtility.G_dtSysNow()
                taAgyPmtTrn.Update(dtAgyPmtTrn)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies the selected waiting rows into payment settlement rows for the batch, all inside one
    ''' transaction. The function returns True whenever it finishes without throwing, including when
    ''' nothing was copied.
    ''' </summary>
    Public Function UploadAgentPaymentFileBatch(ByVal v_sqBatchID As String, ByVal v_sDT As System.Data.DataTable) As Boolean
        Dim taDORDAVIOPmt As New DsProAgyBoTableAdapters.BoDORDAVIOPaymentSettlementTrnTableAdapter
        Dim dtDORDAVIOPmt As New DsProAgyBo.BoDORDAVIOPaymentSettlementTrnDataTable
        Dim drowDORDAVIOPmt As DsProAgyBo.BoDORDAVIOPaymentSettlementTrnRow

        taDORDAVIOPmt.Connection = FendarenCommon.GetConnection

        Using sc As New Transactions.TransactionScope
            If v_sDT.Rows.Count > 0 Then
                For i = 0 To v_sDT.Rows.Count - 1
                    ' Only rows with Select True and Status "W" are copied, and each copied row is
                    ' written with Status "F".
                    If v_sDT(i).Item("Select") = True AndAlso v_sDT(i).Item("Status") = "W" Then
                        drowDORDAVIOPmt = dtDORDAVIOPmt.NewBoDORDAVIOPaymentSettlementTrnRow
                        ' Each copied row draws a new "PAY" run number as its payment ID.
                        drowDORDAVIOPmt.qPaymentID = FendarenUtility.RiskkRunNo(g_CompanyID, "PAY")
                        drowDORDAVIOPmt.qBatchID = v_sqBatchID
                        drowDORDAVIOPmt.qTranID = v_sDT(i).Item("qTrnCode")
                        drowDORDAVIOPmt.ReferenceNo = v_sDT(i).Item("VoucherNo")
                        drowDORDAVIOPmt.qFundCode = v_sDT(i).Item("qAgentCode")
                        drowDORDAVIOPmt.BeneficiaryID = v_sDT(i).Item("BeneficiaryID")
                        drowDORDAVIOPmt.BeneficiaryName = v_sDT(i).Item("BeneficiaryName")
                        drowDORDAVIOPmt.BeneficiaryBankAcc = v_sDT(i).Item("BeneficiaryBankAcc")
                        drowDORDAVIOPmt.qCPCode = v_sDT(i).Item("qCPCode")
                        drowDORDAVIOPmt.BICCode = v_sDT(i).Item("BICCode")
                        drowDORDAVIOPmt.qCurrencyCode = v_sDT(i).Item("qCurrencyCode")
                        drowDORDAVIOPmt.Amount = v_sDT(i).Item("Amount")
                        drowDORDAVIOPmt.PaymentType = v_sDT(i).Item("PaymentType")
                        drowDORDAVIOPmt.PaymentNo = v_sDT(i).Item("PaymentNo")
                        drowDORDAVIOPmt.Status = "F"
                        drowDORDAVIOPmt.UploadDate = v_sDT(i).Item("UploadDate")
                        drowDORDAVIOPmt.PaymentDate = v_sDT(i).Item("PaymentDate")
                        drowDORDAVIOPmt.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        drowDORDAVIOPmt.KeyInDate = FendarenUtility.G_dtSysNow()
                        dtDORDAVIOPmt.Rows.Add(drowDORDAVIOPmt)
                    End If
                Next
                ' A single Update inserts all copied rows. An empty input table skips the write
                ' entirely.
                taDORDAVIOPmt.Update(dtDORDAVIOPmt)
            End If
            sc.Complete()
        End Using
        Return True
    End Function

End Class
End Namespace
