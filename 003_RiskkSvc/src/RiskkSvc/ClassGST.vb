' Saves GST payment transaction rows, posts fee-split and payment journals, and rebuilds the GAF
' table for a submit period. SaveGSTPmt and SplitServNGSTFee both build new BoAAAGSTPaymentTrn
' rows by calling InitializeDR and then UpdateGSTPmtTrn. That order matters because the second
' call leaves some columns, such as CancelDate, at the defaults set by the first. SplitServNGSTFee
' groups consecutive rows of the same fund into one transaction, posts journals through the shared
' ClassAccounting instance and calls RollTB at most once per group. GenerateGAFTrn reads its
' source rows through GetTransaction and GetGSTTrans, clears the period with DeleteGAFTrn and
' refills it through InsertDataToGAF and InsertGSTTrnToGAF, all inside one transaction.
Imports OmgeoAdapter

Namespace RiskkSvc
''' <summary>
''' Holds no state beyond the two fields below, so each public method rebuilds its own adapters and
''' connections on every call.
''' </summary>
Public Class ClassGST
    ''' <summary>
    ''' Shared by SplitServNGSTFee for every CreateManualJournal and RollTB call.
    ''' </summary>
    Dim clsAcc As New ClassAccounting
    ''' <summary>
    ''' Parsed once per instance and written by InitializeDR as the placeholder for PayDate,
    ''' EntryDate and CancelDate until real values replace them.
    ''' </summary>
    Public g_dtSysDefaultDate As Date = ValmeLor.ClassCommonLib.ConvertStrToDate("01-Jan-1900 00:00:00")

    ''' <summary>
    ''' Each row of v_DT is matched by qInvNo against stored payment rows. An existing row still at
    ''' UploadFlag 0 is edited only when v_bNew is False. A missing row is created only when v_bNew
    ''' is True. Any stored row with a non-zero UploadFlag throws, and because Complete is never
    ''' reached, that rolls back every row already written in this call.
    ''' </summary>
    Public Sub SaveGSTPmt(ByVal v_DT As DataTable, ByVal v_bNew As Boolean, ByVal v_iUPFlag As Integer, ByVal v_sAppStat As String)
        ' The scope spans the whole loop, so all per-row adapter updates commit together or not at
        ' all.
        Dim nTranScope As New Transactions.TransactionScope()
        Using nTranScope
            Dim sCurCompany As String = g_CompanyID
            Dim GSTTypeCodeArr As New ArrayList
            Dim GSTPmtTypeArr As New ArrayList
            Dim DebitGLArr As New ArrayList
            Dim CreditGLArr As New ArrayList
            Dim AmtArr As New ArrayList
            Dim FunCurrAmtArr As New ArrayList
            Dim sTaxInvDesc As String = ""
            Dim sGST As String = ""
            Dim sGIV As String = ""
            Dim sRecTypeDesc As String = ""
            Dim dtPayDate As Date

            Dim qBoAAAGSTPaymentTrnDataTable As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
            Dim qBoAAAGSTPaymentTrnTableAdapter As New DsProGenGSTTableAdapters.BoAAAGSTPaymentTrnTableAdapter
            qBoAAAGSTPaymentTrnTableAdapter.Connection = RiskkCommon.GetConnection()
            If v_DT.Rows.Count > 0 Then
                For r As Integer = 0 To v_DT.Rows.Count - 1
                    ' Replaces the table reference with a fresh query result, so the Update at the
                    ' end of each pass only touches the row for this invoice number.
                    qBoAAAGSTPaymentTrnDataTable = qBoAAAGSTPaymentTrnTableAdapter.GetDataByInvNo(v_DT(r)("qInvNo"))
                    GSTTypeCodeArr.Clear()
                    GSTPmtTypeArr.Clear()
                    DebitGLArr.Clear()
                    CreditGLArr.Clear()
                    AmtArr.Clear()
                    FunCurrAmtArr.Clear()
                    ' All three handled values take PayDate from the input row. Only value 1 also
                    ' reads the record-type description and builds the description text and the
                    ' GST amount string.
                    Select Case CInt(v_DT(r)("Uploaded"))
                        Case 0
                            dtPayDate = v_DT(r)("PayDate")
                        Case 1
                            dtPayDate = v_DT(r)("PayDate")
                            sRecTypeDesc = GetDesc("Description", "BoAAAGSTPmtRecTypeSdf", "qPmtRecType", v_DT(r)("PmtRecType"), "")
                            ' For example, a fund code F1 with description PMT gives "F1 - GST PMT
                            ' " followed by the pay date in the short date format.
                            sTaxInvDesc = String.Format("{0} - GST {1} {2}", CStr(v_DT(r)("qFundCode")), sRecTypeDesc, FormatDateTime(v_DT(r)("PayDate"), DateFormat.ShortDate))
                            sGST = v_DT(r)("GSTAmt")
                        Case -1
                            dtPayDate = v_DT(r)("PayDate")
                    End Select

                    ' These lists are cleared at the top of each pass, so they only ever hold the
                    ' current row's single entry.
                    GSTTypeCodeArr.Add(sTaxInvDesc)
                    GSTPmtTypeArr.Add(sTaxInvDesc)
                    DebitGLArr.Add(CStr(v_DT(r)("DebitGL")))
                    CreditGLArr.Add(CStr(v_DT(r)("CreditGL")))
                    AmtArr.Add(sGST)
                    FunCurrAmtArr.Add(sGST)

                    ' A new GIV run number is drawn only when the caller sent no invoice number,
                    ' which is the case for rows meant to be inserted.
                    If CStr(v_DT(r)("qInvNo")) = "" Then
                        sGIV = RiskkRunNo(sCurCompany, "GIV")
                    End If

                    ' The branches below test the row count for exactly 1 or exactly 0, so a
                    ' result with two or more rows falls through both and no row is changed.
                    If qBoAAAGSTPaymentTrnDataTable.Rows.Count = 1 Then
                        ' UploadFlag 0 is the only state in which a stored row may still be
                        ' edited.
                        If CInt(qBoAAAGSTPaymentTrnDataTable(0)("UploadFlag")) = 0 Then
                            ' When v_bNew is True and the invoice already exists at flag 0,
                            ' nothing is changed for that row.
                            If v_bNew = False Then
                                UpdateGSTCertainField(qBoAAAGSTPaymentTrnDataTable(0), v_DT(r)("PmtTypeCode"), v_DT(r)("PmtRecType"), dtPayDate, v_DT(r)("ServAmt"), v_DT(r)("GSTAmt"), v_DT(r)("SettCurr"), v_DT(r)("TaxCode"), v_DT(r)("Remarks"), v_DT(r)("Uploaded"), v_DT(r)("qCPCode"), v_DT(r)("CPGSTNo"))
                            End If
                        Else
                            Throw New Exception("This record has been uploaded or cancelled.")
                        End If
                    ElseIf qBoAAAGSTPaymentTrnDataTable.Rows.Count = 0 Then
                        ' When v_bNew is False and no stored row exists, the input row is skipped
                        ' silently.
                        If v_bNew = True Then
                            Dim svr As DsProGenGST.BoAAAGSTPaymentTrnRow
                            svr = qBoAAAGSTPaymentTrnDataTable.NewBoAAAGSTPaymentTrnRow
                            InitializeDR(svr)
                            UpdateGSTPmtTrn(svr, sGIV, v_DT(r)("qFundCode"), v_DT(r)("PmtTypeCode"), v_DT(r)("PmtRecType"), dtPayDate, v_DT(r)("ServAmt"), v_DT(r)("GSTAmt"), v_DT(r)("SettCurr"), v_DT(r)("TaxCode"), v_DT(r)("Remarks"), v_DT(r)("Uploaded"), v_bNew, v_DT(r)("OriginalInv"), v_DT(r)("qCPCode"), v_DT(r)("CPGSTNo"))
                            qBoAAAGSTPaymentTrnDataTable.Rows.Add(svr)
                        End If

                    End If
                    ' Called on every pass even when no row changed; with nothing added or
                    ' modified the adapter writes nothing.
                    qBoAAAGSTPaymentTrnTableAdapter.Update(qBoAAAGSTPaymentTrnDataTable)
                Next
            End If
            ' Reached only when no row threw, which commits every insert and update made above.
            nTranScope.Complete()
        End Using
    End Sub

    ''' <summary>
    ''' Fills every business column of a payment row from the arguments and stamps the audit
    ''' columns. Callers run InitializeDR first so that CancelDate, which is not set here, keeps its
    ''' default date. The Double amounts are converted to Decimal for the row.
    ''' </summary>
    Private Sub UpdateGSTPmtTrn(ByRef r_DR As DsProGenGST.BoAAAGSTPaymentTrnRow, ByVal v_sInvNo As String, ByVal v_sFundCode As String, ByVal v_sPmtType As String, ByVal v_sRecType As String, ByVal v_dtPayDate As Date, ByVal v_dbServAmt As Double, ByVal v_dbGStAmt As Double, ByVal v_sSettCurr As String, ByVal v_sTaxCode As String, ByVal v_sRemark As String, ByVal v_iUploadFlag As Integer, ByVal v_bNew As Boolean, ByVal v_sOriInvNo As String, ByVal v_sCPCode As String, ByVal v_sCPGSTNo As String)
        With r_DR
            .qInvNo = v_sInvNo
            .OriginalInv = v_sOriInvNo
            .qFundCode = v_sFundCode
            .qPaymentType = v_sPmtType
            .qRecType = v_sRecType
            .PayDate = v_dtPayDate
            .ServAmt = CDec(v_dbServAmt)
            .GSTAmt = CDec(v_dbGStAmt)
            .SettCurrency = v_sSettCurr
            .TaxCode = v_sTaxCode
            .qCPCode = v_sCPCode
            .CPGSTNo = v_sCPGSTNo
            .Remarks = v_sRemark
            ' Formatting to a short date string and assigning it back to a Date drops the time
            ' part, so EntryDate holds midnight of today while KeyInDate below keeps the full
            ' timestamp.
            .EntryDate = FormatDateTime(G_dtSysNow(), DateFormat.ShortDate)
            .UploadFlag = v_iUploadFlag
            .KeyInDate = G_dtSysNow()
            ' Reads the caller's name from the WCF security context, so this line, and the
            ' matching one in UpdateGSTCertainField, expects to run inside a service operation
            ' that carries one.
            .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
        End With
    End Sub

    ''' <summary>
    ''' Gives every column of a new typed row a non-null value, either an empty string, zero or the
    ''' default date, before any real data is written.
    ''' </summary>
    Private Sub InitializeDR(ByRef r_DR As DsProGenGST.BoAAAGSTPaymentTrnRow)
        With r_DR
            .qInvNo = ""
            .OriginalInv = ""
            .qFundCode = ""
            .qPaymentType = ""
            .qRecType = ""
            .PayDate = g_dtSysDefaultDate
            .ServAmt = 0
            .GSTAmt = 0
            .SettCurrency = ""
            .TaxCode = ""
            .qCPCode = ""
            .CPGSTNo = ""
            .Remarks = ""
            .EntryDate = g_dtSysDefaultDate
            .CancelDate = g_dtSysDefaultDate
            .UploadFlag = 0
            .KeyInDate = g_dtDefaultDate
            .KeyInBy = ""
        End With
    End Sub

    ''' <summary>
    ''' Edits an existing payment row in place. The invoice number, original invoice, fund code,
    ''' record type and entry date keep their stored values. Only the payment fields, the
    ''' counterparty, the remarks, the upload flag and the key-in audit columns change.
    ''' </summary>
    Private Sub UpdateGSTCertainField(ByRef r_DR As DsProGenGST.BoAAAGSTPaymentTrnRow, ByVal v_sPmtType As String, ByVal v_sRecType As String, ByVal v_dtPayDate As Date, ByVal v_dbServAmt As Double, ByVal v_dbGStAmt As Double, ByVal v_sSettCurr As String, ByVal v_sTaxCode As String, ByVal v_sRemark As String, ByVal v_iUploadFlag As Integer, ByVal v_sCPCode As String, ByVal v_sCPGSTNo As String)
        With r_DR
            .qPaymentType = v_sPmtType
            .TaxCode = v_sTaxCode
            .PayDate = v_dtPayDate
            .ServAmt = CDec(v_dbServAmt)
            .GSTAmt = CDec(v_dbGStAmt)
            .SettCurrency = v_sSettCurr
            .qCPCode = v_sCPCode
            .CPGSTNo = v_sCPGSTNo
            .Remarks = v_sRemark
            .UploadFlag = v_iUploadFlag
            .KeyInDate = G_dtSysNow()
            .KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ' Only a flag of -1 stamps CancelDate with today's date without time; other flags
            ' leave any earlier cancel date untouched.
            Select Case v_iUploadFlag
                Case -1
                    .CancelDate = FormatDateTime(G_dtSysNow(), DateFormat.ShortDate)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Reads the fee rows from the split stored procedure and walks them in order. For each run of
    ''' consecutive rows with the same fund, it posts an optional split journal at v_dtAccDate and
    ''' an optional payment journal at v_dtPayDate, and inserts a payment row when none exists yet.
    ''' The whole run commits in one transaction. r_iRec receives the number of rows read and is
    ''' left unchanged when none are returned.
    ''' </summary>
    Public Sub SplitServNGSTFee(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_sPmtType As String, ByVal v_dtPayDate As Date, ByVal v_bPayment As Boolean, ByVal v_iUTFlag As Integer, ByRef r_iRec As Integer)
        Dim qspSplitServNGSTFeeDataTable As New DsProGenGST.spSplitServNGSTFeeDataTable
        Dim qspSplitServNGSTFeeTableAdapter As New DsProGenGSTTableAdapters.spSplitServNGSTFeeTableAdapter
        qspSplitServNGSTFeeTableAdapter.Connection = RiskkCommon.GetConnection()
        ' A flag of -1 passes Nothing as the last filter argument; any other value is passed
        ' through as the filter itself.
        If v_iUTFlag = -1 Then
            qspSplitServNGSTFeeDataTable = qspSplitServNGSTFeeTableAdapter.GetData(v_sFundCode, v_dtAccDate, g_CompanyID, v_sPmtType, Nothing) '0-pending upload , 1-Uploaded, -1-Cancelled
        Else
            qspSplitServNGSTFeeDataTable = qspSplitServNGSTFeeTableAdapter.GetData(v_sFundCode, v_dtAccDate, g_CompanyID, v_sPmtType, v_iUTFlag) 'v_iUTFlag=0 pending upload, =1 upload, =-1 cancelled
        End If
        Dim qBoAAAGSTPaymentTrnDataTable As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
        Dim qBoAAAGSTPaymentTrnTableAdapter As New DsProGenGSTTableAdapters.BoAAAGSTPaymentTrnTableAdapter
        qBoAAAGSTPaymentTrnTableAdapter.Connection = RiskkCommon.GetConnection()
        Dim qBoAAAGSTPaymentTrnRow As DsProGenGST.BoAAAGSTPaymentTrnRow

        Dim TypeCodeArr As New ArrayList
        Dim TypeDescArr As New ArrayList
        Dim DebitGLArr As New ArrayList
        Dim CreditGLArr As New ArrayList
        Dim AmtArr As New ArrayList
        Dim FunCurrAmtArr As New ArrayList
        Dim CurrencyCodeArr As New ArrayList
        Dim ExchgRateArr As New ArrayList

        Dim sBatchNo As String = ""
        Dim sGIV As String = ""
        Dim bGLDiff As Boolean = True
        Dim bNeedToUpdateTB As Boolean = True
        Dim bNeedToRollTBAfterPmt As Boolean = v_bPayment
        ' A roll after payment is wanted only for payment runs whose pay date differs from the
        ' date GetBoBizDate(0, 0) returns.
        If v_dtPayDate = GetBoBizDate(0, 0) Then bNeedToRollTBAfterPmt = False

        If qspSplitServNGSTFeeDataTable.Rows.Count > 0 Then
            r_iRec = qspSplitServNGSTFeeDataTable.Rows.Count
            Dim r As Integer = 0
            ' r is advanced both inside the grouping loop and once after each group, so each row
            ' is visited exactly once.
            While r < qspSplitServNGSTFeeDataTable.Rows.Count
                bGLDiff = True
                bNeedToUpdateTB = False
                ' Uses a 20-minute timeout. Everything posted for one fund group, including the
                ' RollTB call, commits or rolls back together.
                Dim nTranScope As New Transactions.TransactionScope(New Transactions.TransactionScopeOption, New System.TimeSpan(0, 20, 0))
                Using nTranScope
                    While bGLDiff
                        TypeCodeArr.Clear()
                        TypeDescArr.Clear()
                        DebitGLArr.Clear()
                        CreditGLArr.Clear()
                        AmtArr.Clear()
                        FunCurrAmtArr.Clear()
                        CurrencyCodeArr.Clear()
                        ExchgRateArr.Clear()

                        sBatchNo = ""
                        ' Only rows with JournalFlag 1 get the split journal. It holds up to three
                        ' lines, one each for a non-zero total, service amount and GST amount,
                        ' each with its own debit and credit GL pair.
                        If qspSplitServNGSTFeeDataTable(r).JournalFlag = 1 Then
                            If qspSplitServNGSTFeeDataTable(r).TotalAmt <> 0 Then
                                TypeCodeArr.Add("SPLIT FEE: Reversal - " & qspSplitServNGSTFeeDataTable(r).Description & " + GST")
                                TypeDescArr.Add("SPLIT FEE: Reversal - " & qspSplitServNGSTFeeDataTable(r).Description & " + GST")
                                DebitGLArr.Add(qspSplitServNGSTFeeDataTable(r).SplitDrGL)
                                CreditGLArr.Add(qspSplitServNGSTFeeDataTable(r).SplitCrGL)
                                AmtArr.Add(qspSplitServNGSTFeeDataTable(r).TotalAmt)
                                FunCurrAmtArr.Add(qspSplitServNGSTFeeDataTable(r).TotalAmt)
                                CurrencyCodeArr.Add("000")
                                ExchgRateArr.Add("000")
                            End If

                            If qspSplitServNGSTFeeDataTable(r).ServAmt <> 0 Then
                                TypeCodeArr.Add("SPLIT FEE: " & qspSplitServNGSTFeeDataTable(r).Description)
                                TypeDescArr.Add("SPLIT FEE: " & qspSplitServNGSTFeeDataTable(r).Description)
                                DebitGLArr.Add(qspSplitServNGSTFeeDataTable(r).ServDrGL)
                                CreditGLArr.Add(qspSplitServNGSTFeeDataTable(r).ServCrGL)
                                AmtArr.Add(qspSplitServNGSTFeeDataTable(r).ServAmt)
                                FunCurrAmtArr.Add(qspSplitServNGSTFeeDataTable(r).ServAmt)
                                CurrencyCodeArr.Add("000")
                                ExchgRateArr.Add("000")
                            End If

                            If qspSplitServNGSTFeeDataTable(r).GSTAmt <> 0 Then
                                TypeCodeArr.Add("SPLIT FEE: GST on " & qspSplitServNGSTFeeDataTable(r).Description)
                                TypeDescArr.Add("SPLIT FEE: GST on " & qspSplitServNGSTFeeDataTable(r).Description)
                                DebitGLArr.Add(qspSplitServNGSTFeeDataTable(r).GSTDrGL)
                                CreditGLArr.Add(qspSplitServNGSTFeeDataTable(r).GSTCrGL)
                                AmtArr.Add(qspSplitServNGSTFeeDataTable(r).GSTAmt)
                                FunCurrAmtArr.Add(qspSplitServNGSTFeeDataTable(r).GSTAmt)
                                CurrencyCodeArr.Add("000")
                                ExchgRateArr.Add("000")
                            End If

                            ' Posted at v_dtAccDate. sBatchNo is reset to an empty string before
                            ' each journal and passed by reference to CreateManualJournal.
                            clsAcc.CreateManualJournal(qspSplitServNGSTFeeDataTable(r).qFundCode, v_dtAccDate, qspSplitServNGSTFeeDataTable(r).qCurrencyCode, 0, "A", TypeCodeArr, TypeDescArr, DebitGLArr, CreditGLArr, AmtArr, FunCurrAmtArr, CurrencyCodeArr, ExchgRateArr, sBatchNo, False, Nothing, Nothing, True, "")
                        End If

                        ' The payment journal debits the GL accounts that the split journal
                        ' credited, ServCrGL and GSTCrGL, against the fixed credit GL "500000". It
                        ' is dated at v_dtPayDate.
                        If v_bPayment Then
                            TypeCodeArr.Clear()
                            TypeDescArr.Clear()
                            DebitGLArr.Clear()
                            CreditGLArr.Clear()
                            AmtArr.Clear()
                            FunCurrAmtArr.Clear()
                            CurrencyCodeArr.Clear()
                            ExchgRateArr.Clear()

                            sBatchNo = ""
                            'Payment to Annuity Provider 
                            '90799-Accrued Expenses without GST, 80699-Accrued Expenses with GST
                            If qspSplitServNGSTFeeDataTable(r).ServAmt <> 0 Then
                                TypeCodeArr.Add("PAYMENT: " & qspSplitServNGSTFeeDataTable(r).Description)
                                TypeDescArr.Add("PAYMENT: " & qspSplitServNGSTFeeDataTable(r).Description)
                                DebitGLArr.Add(qspSplitServNGSTFeeDataTable(r).ServCrGL)
                                CreditGLArr.Add("500000")
                                AmtArr.Add(qspSplitServNGSTFeeDataTable(r).ServAmt)
                                FunCurrAmtArr.Add(qspSplitServNGSTFeeDataTable(r).ServAmt)
                                CurrencyCodeArr.Add("000")
                                ExchgRateArr.Add("000")
                            End If

                            If qspSplitServNGSTFeeDataTable(r).GSTAmt <> 0 Then
                                TypeCodeArr.Add("PAYMENT: GST on " & qspSplitServNGSTFeeDataTable(r).Description)
                                TypeDescArr.Add("PAYMENT: GST on " & qspSplitServNGSTFeeDataTable(r).Description)
                                DebitGLArr.Add(qspSplitServNGSTFeeDataTable(r).GSTCrGL)
                                CreditGLArr.Add("500000")
                                AmtArr.Add(qspSplitServNGSTFeeDataTable(r).GSTAmt)
                                FunCurrAmtArr.Add(qspSplitServNGSTFeeDataTable(r).GSTAmt)
                                CurrencyCodeArr.Add("000")
                                ExchgRateArr.Add("000")
                            End If

                            clsAcc.CreateManualJournal(qspSplitServNGSTFeeDataTable(r).qFundCode, v_dtPayDate, qspSplitServNGSTFeeDataTable(r).qCurrencyCode, 500, "A", TypeCodeArr, TypeDescArr, DebitGLArr, CreditGLArr, AmtArr, FunCurrAmtArr, CurrencyCodeArr, ExchgRateArr, sBatchNo, False, Nothing, Nothing, True, "")
                        End If

                        ' Rows whose GSTPmtFlag is -1 never get a payment transaction row.
                        If qspSplitServNGSTFeeDataTable(r).GSTPmtFlag <> -1 Then
                            ' Skips the insert when a row that is not cancelled already exists for
                            ' this fund, payment type and pay date. Doubling each single quote
                            ' keeps a quote in the payment type from ending the SQL literal.
                            If Not CheckRecExist("qFundCode", qspSplitServNGSTFeeDataTable(r).qFundCode, "BoAAAGSTPaymentTrn", " And qPaymentType ='" & Replace(qspSplitServNGSTFeeDataTable(r).qPaymentType, "'", "''") & "' AND PayDate = '" & v_dtPayDate.ToString("dd-MMM-yyyy") & "' And UploadFlag <> -1") Then
                                sGIV = RiskkRunNo(g_CompanyID, "GIV")
                                qBoAAAGSTPaymentTrnRow = qBoAAAGSTPaymentTrnDataTable.NewBoAAAGSTPaymentTrnRow
                                InitializeDR(qBoAAAGSTPaymentTrnRow)
                                ' The new row takes record type "PMT", the fund's currency as
                                ' settlement currency, the remark "Fund " plus the description,
                                ' and the row's GSTPmtFlag as its upload flag.
                                UpdateGSTPmtTrn(qBoAAAGSTPaymentTrnRow, sGIV, qspSplitServNGSTFeeDataTable(r).qFundCode, qspSplitServNGSTFeeDataTable(r).qPaymentType, "PMT", v_dtPayDate, qspSplitServNGSTFeeDataTable(r).ServAmt, qspSplitServNGSTFeeDataTable(r).GSTAmt, qspSplitServNGSTFeeDataTable(r).qCurrencyCode, qspSplitServNGSTFeeDataTable(r).TaxCode, "Fund " & qspSplitServNGSTFeeDataTable(r).Description, qspSplitServNGSTFeeDataTable(r).GSTPmtFlag, True, "", qspSplitServNGSTFeeDataTable(r).qCPCode, qspSplitServNGSTFeeDataTable(r).CPGSTNo)
                                qBoAAAGSTPaymentTrnDataTable.Rows.Add(qBoAAAGSTPaymentTrnRow)
                                ' The table keeps earlier added rows, but a successful Update
                                ' accepts their changes, so each call inserts only the row just
                                ' added.
                                qBoAAAGSTPaymentTrnTableAdapter.Update(qBoAAAGSTPaymentTrnDataTable)
                            End If
                        End If

                        ' Decides whether the run continues. With funds A, A, B, the first group
                        ' handles rows 0 and 1 and the second handles row 2. bNeedToUpdateTB
                        ' becomes True if any row in the group has JournalFlag 1.
                        If r = qspSplitServNGSTFeeDataTable.Rows.Count - 1 Then
                            bGLDiff = False
                            bNeedToUpdateTB = IIf(bNeedToUpdateTB Or qspSplitServNGSTFeeDataTable(r).JournalFlag = 1, True, False)
                        Else
                            ' Compares with the next row only, so rows of one fund must arrive
                            ' adjacent in the procedure's result to share a group.
                            If qspSplitServNGSTFeeDataTable(r).qFundCode = qspSplitServNGSTFeeDataTable(r + 1).qFundCode Then
                                bNeedToUpdateTB = IIf(bNeedToUpdateTB Or qspSplitServNGSTFeeDataTable(r).JournalFlag = 1 Or qspSplitServNGSTFeeDataTable(r + 1).JournalFlag = 1, True, False)
                                r = r + 1
                                bGLDiff = True
                            Else
                                bNeedToUpdateTB = IIf(bNeedToUpdateTB Or qspSplitServNGSTFeeDataTable(r).JournalFlag = 1, True, False)
                                bGLDiff = False
                            End If
                        End If
                    End While

                    ' bGLDiff is always False here because the inner loop only exits that way. A
                    ' group with any split journal calls RollTB at the last row's TBDate;
                    ' otherwise a payment run may call it at v_dtPayDate.
                    If Not bGLDiff And bNeedToUpdateTB Then
                        clsAcc.RollTB(qspSplitServNGSTFeeDataTable(r).TBDate, qspSplitServNGSTFeeDataTable(r).qFundCode, 0)
                        'Manual Journal for the previous date
                    ElseIf Not bGLDiff And bNeedToRollTBAfterPmt Then
                        ' At most one RollTB call runs per group; the roll at TBDate takes
                        ' precedence over this one.
                        clsAcc.RollTB(v_dtPayDate, qspSplitServNGSTFeeDataTable(r).qFundCode, 0)
                    End If
                    nTranScope.Complete()
                    ' Moves past the last row of the group just committed.
                    r = r + 1
                End Using
            End While
        End If
    End Sub

    ''' <summary>
    ''' Deletes every GAF row whose submit period matches the year and month of v_dtEnd, as a
    ''' six-character yyyyMM string.
    ''' </summary>
    Public Sub DeleteGAFTrn(ByVal v_dtEnd As Date)
        Dim qBoAAAGSTGAFTrnDataTable As New DsProGenGST.BoAAAGSTGAFTrnDataTable
        Dim qBoAAAGSTGAFTrnTableAdapter As New DsProGenGSTTableAdapters.BoAAAGSTGAFTrnTableAdapter
        Dim sGAFSubmitPeriod As String = Format(v_dtEnd, "yyyyMM")
        qBoAAAGSTGAFTrnTableAdapter.Connection = RiskkCommon.GetConnection()
        qBoAAAGSTGAFTrnTableAdapter.DeleteGAFBySubmitPeriod(sGAFSubmitPeriod)

    End Sub

    ''' <summary>
    ''' Rebuilds the GAF rows for the month of v_dtEnd from two dynamic queries. The old rows are
    ''' deleted only when at least one query returns rows, so an empty month keeps whatever is
    ''' already stored. The deletion and the new rows commit in one ReadCommitted transaction with a
    ''' 10-minute timeout.
    ''' </summary>
    Public Sub GenerateGAFTrn(v_sql As String, v_dtEnd As Date, v_GSTSql As String)
        'varible
        Dim sGAFSubmitPeriod As String = ""
        Dim sGAFTrnID As String = ""

        Dim qBoDORDAVIOPositionTrnDataTable As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim qBoAAAGSTPaymentTrnDataTable As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
        Dim qBoAAAGSTGAFTrndt As New DsProGenGST.BoAAAGSTGAFTrnDataTable
        Dim qBoAAAGSTGAFTrnTableAdapter As New DsProGenGSTTableAdapters.BoAAAGSTGAFTrnTableAdapter
        Dim qBoAAAGSTGAFTrnRow As DsProGenGST.BoAAAGSTGAFTrnRow
        Dim dIncome As Decimal
        Dim dBrokerFee As Decimal
        Dim dClearFee As Decimal
        Dim dRevGST As Decimal
        Dim dMCD, dMCR As Decimal
        Dim rRecCtr As Integer

        qBoAAAGSTGAFTrnTableAdapter.Connection = RiskkCommon.GetConnection()
        Dim nTranOption As New Transactions.TransactionOptions
        nTranOption.IsolationLevel = Transactions.IsolationLevel.ReadCommitted
        nTranOption.Timeout = TimeSpan.FromMinutes(10)

        Dim nTranScope As New Transactions.TransactionScope(Transactions.TransactionScopeOption.Required, nTranOption)
        Using nTranScope
            qBoDORDAVIOPositionTrnDataTable = GetTransaction(v_sql)
            qBoAAAGSTPaymentTrnDataTable = GetGSTTrans(v_GSTSql)
            sGAFSubmitPeriod = Format(v_dtEnd, "yyyyMM")

            ' Both tables are read inside the scope before anything is deleted.
            If qBoDORDAVIOPositionTrnDataTable.Rows.Count <> 0 Or qBoAAAGSTPaymentTrnDataTable.Rows.Count <> 0 Then
                DeleteGAFTrn(v_dtEnd)
                'Insert Income and Service Fee
                For rRecCtr = 0 To qBoDORDAVIOPositionTrnDataTable.Rows.Count - 1
                    ' Income is the sum of TranIncome and TranGains. Each source row yields up to
                    ' four GAF rows, one for each of income, brokerage, clearing and
                    ' reverse-charge GST that is not zero.
                    dIncome = CDec(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("TranIncome").ToString) + CDec(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("TranGains").ToString)
                    dBrokerFee = qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("BrokerageFee").ToString
                    dClearFee = qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ClearingFee").ToString
                    dRevGST = qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("GSTRevCharge").ToString
                    ' Income rows use record type "P" and tax code "EP". InsertDataToGAF forces
                    ' their GST rate to 0.
                    If dIncome <> 0 Then
                        qBoAAAGSTGAFTrnRow = qBoAAAGSTGAFTrndt.NewBoAAAGSTGAFTrnRow
                        InsertDataToGAF(qBoAAAGSTGAFTrnRow, sGAFTrnID, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qEventTrxID").ToString, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qStockCode").ToString, CDec(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SCGrossProceed").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ContractNote").ToString, "P", qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qCPCode").ToString, "Income", "EP", CDate(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("TradeDate").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SettCurrency").ToString, CDbl(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ExchgRateSF").ToString), dIncome, dMCD, dMCR, sGAFSubmitPeriod)
                        qBoAAAGSTGAFTrndt.Rows.Add(qBoAAAGSTGAFTrnRow)
                    End If

                    ' Brokerage, clearing and reverse-charge rows use record type "L" and tax code
                    ' "TX_E43" and take the rate looked up by date.
                    If dBrokerFee <> 0 Then
                        qBoAAAGSTGAFTrnRow = qBoAAAGSTGAFTrndt.NewBoAAAGSTGAFTrnRow
                        InsertDataToGAF(qBoAAAGSTGAFTrnRow, sGAFTrnID, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qEventTrxID").ToString, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qStockCode").ToString, CDec(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SCGrossProceed").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ContractNote").ToString, "L", qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qCPCode").ToString, "Brokerage", "TX_E43", CDate(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("TradeDate").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SettCurrency").ToString, CDbl(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ExchgRateSF").ToString), dBrokerFee, dMCD, dMCR, sGAFSubmitPeriod)
                        qBoAAAGSTGAFTrndt.Rows.Add(qBoAAAGSTGAFTrnRow)
                    End If

                    If dClearFee <> 0 Then
                        qBoAAAGSTGAFTrnRow = qBoAAAGSTGAFTrndt.NewBoAAAGSTGAFTrnRow
                        InsertDataToGAF(qBoAAAGSTGAFTrnRow, sGAFTrnID, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qEventTrxID").ToString, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qStockCode").ToString, CDec(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SCGrossProceed").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ContractNote").ToString, "L", qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qCPCode").ToString, "Clearing", "TX_E43", CDate(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("TradeDate").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SettCurrency").ToString, CDbl(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ExchgRateSF").ToString), dClearFee, dMCD, dMCR, sGAFSubmitPeriod)
                        qBoAAAGSTGAFTrndt.Rows.Add(qBoAAAGSTGAFTrnRow)
                    End If

                    ' For this item InsertDataToGAF treats the amount as GST and recomputes the
                    ' value of goods from it.
                    If dRevGST <> 0 Then
                        qBoAAAGSTGAFTrnRow = qBoAAAGSTGAFTrndt.NewBoAAAGSTGAFTrnRow
                        InsertDataToGAF(qBoAAAGSTGAFTrnRow, sGAFTrnID, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qEventTrxID").ToString, qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qStockCode").ToString, CDec(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SCGrossProceed").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ContractNote").ToString, "L", qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("qCPCode").ToString, "Reverse Charge GST", "TX_E43", CDate(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("TradeDate").ToString), qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("SettCurrency").ToString, CDbl(qBoDORDAVIOPositionTrnDataTable.Rows(rRecCtr)("ExchgRateSF").ToString), dRevGST, dMCD, dMCR, sGAFSubmitPeriod)
                        qBoAAAGSTGAFTrndt.Rows.Add(qBoAAAGSTGAFTrnRow)
                    End If

                Next

                'Insert GST for Service (eg. MCD, MCR, AMC etc)
                For rRecCtr = 0 To qBoAAAGSTPaymentTrnDataTable.Rows.Count - 1
                    ' Each payment transaction row becomes one "Service" row with exchange rate 1,
                    ' using ServAmt as the value and GSTAmt as the GST.
                    qBoAAAGSTGAFTrnRow = qBoAAAGSTGAFTrndt.NewBoAAAGSTGAFTrnRow
                    ' dMCD is passed in the rate position but is overwritten inside, where the
                    ' rate is derived from the GST and service amounts.
                    InsertGSTTrnToGAF(qBoAAAGSTGAFTrnRow, sGAFTrnID, "", "", CDec(0), qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("qInvNo").ToString, qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("qRecType").ToString, qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("qCPCode").ToString, "Service", qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("TaxCode").ToString, CDate(qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("PayDate").ToString), qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("SettCurrency").ToString, 1, CDec(qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("ServAmt").ToString), dMCD, CDbl(qBoAAAGSTPaymentTrnDataTable.Rows(rRecCtr)("GSTAmt").ToString), sGAFSubmitPeriod)
                    qBoAAAGSTGAFTrndt.Rows.Add(qBoAAAGSTGAFTrnRow)
                Next
                ' A single Update inserts every new GAF row after the earlier delete, all within
                ' the same scope.
                qBoAAAGSTGAFTrnTableAdapter.Update(qBoAAAGSTGAFTrndt)

            End If

            ' Without this call the scope rolls back both the delete and the inserts.
            nTranScope.Complete()
        End Using

    End Sub

    ''' <summary>
    ''' Fills a GAF row from an existing GST payment and takes its GST amount as given. Its rate is
    ''' always worked out from the amounts, never from the rate argument.
    ''' </summary>
    Public Sub InsertGSTTrnToGAF(ByRef r_DR As DsProGenGST.BoAAAGSTGAFTrnRow, ByVal s_qGAFTrnID As String, ByVal s_qScrTrnID As String, ByVal s_qScrPolicyNo As String, ByVal i_ScrUnderlyingValue As Decimal, ByVal s_TaxInvoice As String, _
                                             ByVal s_qRecType As String, ByVal s_qClientCode As String, ByVal s_ItemType As String, ByVal s_TaxCode As String, ByVal dt_TrnDate As Date, ByVal s_Currency As String, ByVal i_ExchangeRateSF As Double, ByVal i_value As Decimal, ByVal i_GSTRate As Double, ByVal i_GSTAmt As Double, ByVal s_SubmitPeriod As String)
        ' Draws a fresh GAF run number for every row and keeps its first 4 and last 8 characters.
        ' A 14-character number loses its two middle characters. Because s_qGAFTrnID is passed
        ' ByVal, the caller's variable keeps its own value.
        s_qGAFTrnID = RiskkRunNo(g_CompanyID, "GAF")
        s_qGAFTrnID = Left(s_qGAFTrnID, 4) + Right(s_qGAFTrnID, 8)

        ' A zero value gives rate 0 so nothing is divided by zero. Otherwise, for example, GST 6
        ' on value 100 gives 0.06.
        If i_value = 0 Then
            i_GSTRate = 0
        Else
            i_GSTRate = i_GSTAmt / i_value
        End If

        With r_DR
            .qGAFTrnID = s_qGAFTrnID
            .qScrTrnID = s_qScrTrnID
            .qScrPolicyNo = s_qScrPolicyNo
            .ScrUnderlyingValue = i_ScrUnderlyingValue
            .TaxInvoice = s_TaxInvoice
            .qRecType = s_qRecType
            .qClientCode = s_qClientCode
            .ItemType = s_ItemType
            .qTaxCode = s_TaxCode
            .TrnDate = dt_TrnDate
            .Currency = s_Currency
            .ExchangeRateSF = i_ExchangeRateSF
            .ValueOfGood = i_value
            .GSTRate = i_GSTRate
            .GSTValue = i_GSTAmt
            .SubmitPeriod = s_SubmitPeriod
        End With
    End Sub
    ''' <summary>
    ''' Fills a GAF row for a position item using the rate row for the currency "myr"'s country and
    ''' the transaction date. The rate, GST amount and, for reverse charge, the value are all
    ''' recomputed from that rate. The rate and amount arguments are overwritten.
    ''' </summary>
    Public Sub InsertDataToGAF(ByRef r_DR As DsProGenGST.BoAAAGSTGAFTrnRow, ByVal s_qGAFTrnID As String, ByVal s_qScrTrnID As String, ByVal s_qScrPolicyNo As String, ByVal i_ScrUnderlyingValue As Decimal, ByVal s_TaxInvoice As String, _
                                             ByVal s_qRecType As String, ByVal s_qClientCode As String, ByVal s_ItemType As String, ByVal s_TaxCode As String, ByVal dt_TrnDate As Date, ByVal s_Currency As String, ByVal i_ExchangeRateSF As Double, ByVal i_value As Decimal, ByVal i_GSTRate As Double, ByVal i_GSTAmt As Double, ByVal s_SubmitPeriod As String)
        'varible
        Dim qaaAAAVATRateSdfDataTable As New DsProGenGST.aaAAAVATRateSdfDataTable
        Dim qaaAAAVATRateSdfTableAdapter As New DsProGenGSTTableAdapters.aaAAAVATRateSdfTableAdapter
        Dim qaaAAAVATRateSdfRow As DsProGenGST.aaAAAVATRateSdfRow

        Dim qdCurrCode As New dsSDFCommon.aaDORDAVIOCurrencySdfDataTable
        Dim qdCurrAdapter As New dsSDFCommonTableAdapters.aaDORDAVIOCurrencySdfTableAdapter
        qaaAAAVATRateSdfTableAdapter.Connection = RiskkCommon.GetConnection()
        qdCurrAdapter.Connection = RiskkCommon.GetConnection()
        Dim sCountryID As String
        ' Queries both setup tables on every call, that is, once per GAF row. Indexing (0) needs
        ' at least one matching row in each table, or it throws.
        sCountryID = qdCurrAdapter.GetDataByCurrCode("myr")(0).qCountryID

        qaaAAAVATRateSdfRow = qaaAAAVATRateSdfTableAdapter.GetDataByCountryIDNDate(sCountryID, dt_TrnDate)(0)
        'Income,Realised gain, 
        If s_ItemType = "Income" Then
            ' Income items carry no GST, so their GST value comes out 0 whatever amount is passed.
            i_GSTRate = 0
        Else
            i_GSTRate = qaaAAAVATRateSdfRow.GSTRate
        End If
        s_qGAFTrnID = RiskkRunNo(g_CompanyID, "GAF")
        s_qGAFTrnID = Left(s_qGAFTrnID, 4) + Right(s_qGAFTrnID, 8)
        ' Turns a GST amount into the value of goods. At a rate of 0.06, an input of 6 becomes 6 ×
        ' 1.06 / 0.06 = 106, and the line below then gives a GST of 6.36.
        If s_ItemType = "Reverse Charge GST" Then
            i_value = i_value * (1 + i_GSTRate) / i_GSTRate
        End If

        ' For all other items, GST is the value multiplied by the looked-up rate; with the rate
        ' forced to 0, income rows get 0.
        i_GSTAmt = i_value * i_GSTRate

        With r_DR
            .qGAFTrnID = s_qGAFTrnID
            .qScrTrnID = s_qScrTrnID
            .qScrPolicyNo = s_qScrPolicyNo
            .ScrUnderlyingValue = i_ScrUnderlyingValue
            .TaxInvoice = s_TaxInvoice
            .qRecType = s_qRecType
            .qClientCode = s_qClientCode
            .ItemType = s_ItemType
            .qTaxCode = s_TaxCode
            .TrnDate = dt_TrnDate
            .Currency = s_Currency
            .ExchangeRateSF = i_ExchangeRateSF
            .ValueOfGood = i_value
            .GSTRate = i_GSTRate
            .GSTValue = i_GSTAmt
            .SubmitPeriod = s_SubmitPeriod
        End With
    End Sub

    ''' <summary>
    ''' Runs the caller's SQL through the adapter's dynamic query. An empty or Nothing string
    ''' returns an empty table without querying.
    ''' </summary>
    Public Function GetTransaction(v_sSQL As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim qBoDORDAVIOPositionTrnTableAdapter As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim qBoDORDAVIOPositionTrnDataTable As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        qBoDORDAVIOPositionTrnTableAdapter.Connection = RiskkCommon.GetConnection()
        ' Len of Nothing is 0 in Visual Basic, so a missing statement takes the same path as an
        ' empty one.
        If Len(v_sSQL) > 0 Then
            qBoDORDAVIOPositionTrnDataTable = qBoDORDAVIOPositionTrnTableAdapter.GetDynamic(v_sSQL)
        End If
        Return qBoDORDAVIOPositionTrnDataTable
    End Function
    ''' <summary>
    ''' Same pattern for payment transactions: an empty statement gives an empty table, which
    ''' GenerateGAFTrn reads as no service rows.
    ''' </summary>
    Public Function GetGSTTrans(v_sSQL As String) As DsProGenGST.BoAAAGSTPaymentTrnDataTable
        Dim qBoAAAGSTPaymentTrnTableAdapter As New DsProGenGSTTableAdapters.BoAAAGSTPaymentTrnTableAdapter
        Dim qBoAAAGSTPaymentTrnDataTable As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
        qBoAAAGSTPaymentTrnTableAdapter.Connection = RiskkCommon.GetConnection()
        If Len(v_sSQL) > 0 Then
            qBoAAAGSTPaymentTrnDataTable = qBoAAAGSTPaymentTrnTableAdapter.GetDynamic(v_sSQL)
        End If
        Return qBoAAAGSTPaymentTrnDataTable
    End Function

End Class
End Namespace
