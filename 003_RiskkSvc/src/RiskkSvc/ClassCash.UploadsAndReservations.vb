' Uploads cash placement batches, records cash reservations and turns bank charges into manual
' journal entries. The batch upload branches on a placement case code. Cases "1" and "2" replay
' each row through RecreateCashEvent inside one transaction. Cases "3" and "4" check each row
' against limits and tenor, look up an exchange rate, and insert position transactions directly.
' The reservation methods create or edit rows through a typed table adapter, stamping IDs from
' RiskkRunNo and the caller's service identity. Bank charges become two-leg journals that are
' written in a single Update inside a transaction.
Imports System.Data.SqlClient
Imports System.Transactions
Imports System.ServiceModel

Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb

Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

#Region "Cash Function"


    ''' <summary>
    ''' Writes every row of v_DT in one transaction. casePlacement picks the path: "1" or "2"
    ''' rebuilds cash events, and "3" or "4" inserts position rows. Any other value, or an empty
    ''' table, does nothing and raises no error.
    ''' </summary>
    Public Sub UploadCashBatchUpload_AllType(ByVal v_DT As DataTable, ByVal casePlacement As String)
        Dim v_Type, v_sFund, v_sStock, v_sFI, v_sCurr As String
        Dim v_dtPlace, v_dtMatured As Date
        Dim v_db, v_dbProfit As Double
        Dim v_rate As Double
        Dim v_sCpCode, v_sBank, v_sRemark, v_sKeyby As String
        Dim v_EventId As String = ""
        Dim v_Keyindate As Date
        Dim v_getExchangeRate As Boolean = False
        Dim v_blnHeading As Boolean = True
        Dim v_blnGroup As Boolean = True
        Dim v_blnSel As Boolean
        Dim v_sGroup As String
        Dim v_doubleAdj As Double

        Dim idxRemit, idxRP, idxFP, i As Integer

        Dim v_TransDateTimeScope As TransactionScope
        Dim v_taFP As DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
        Dim v_dtblFP As DsProCshFo.FoCshPositionTrnDataTable
        Dim v_taTemp As DsFendarenCommonTableAdapters.TemporaryTableAdapter
        Dim v_ObjMethod As Object

        ' With no rows, no transaction scope is opened at all.
        If v_DT.Rows.Count > 0 Then

            Select Case casePlacement
                Case "1", "2" 'remittance, bring down 
                    Dim MaxTransactionOptions As New TransactionOptions
                    ' The scope timeout is raised to 15 minutes, well above the default of one
                    ' minute, so a long batch can finish inside one transaction.
                    MaxTransactionOptions.Timeout = New TimeSpan(0, 15, 0)

                    v_TransDateTimeScope = New TransactionScope(TransactionScopeOption.Required, MaxTransactionOptions)

                    ' If any row throws, Complete is skipped and disposing the scope rolls back
                    ' the work already enlisted for earlier rows.
                    Using (v_TransDateTimeScope)
                        For Each dr As System.Data.DataRow In v_DT.Rows
                            ' Only the first letter of cashtype matters. A value starting with "F"
                            ' maps to "FP" and anything else maps to "RP".
                            If (Left(dr("cashtype"), 1) = "F") Then
                                v_Type = "FP"
                            Else
                                v_Type = "RP"
                            End If
                            v_sFund = dr("fund")
                            v_sStock = dr("stock")
                            v_dtPlace = dr("placedate")
                            v_dtMatured = dr("maturedate")

                            v_sFI = dr("fi")
                            v_sCurr = dr("currency")
                            ' The rate is read as text and then implicitly converted to Double on
                            ' assignment.
                            v_rate = dr("rate").ToString

                            v_db = dr("amount")
                            v_sCpCode = dr("custodian")
                            v_sBank = dr("bankacc")
                            v_sRemark = dr("remark")

                            v_sKeyby = dr("keyinby")
                            v_Keyindate = dr("keyindate")
                            v_blnSel = dr("selection")
                            v_dbProfit = dr("profit")
                            v_sGroup = dr("group")
                            v_ObjMethod = dr("valuationmethod")
                            v_doubleAdj = dr("adjustment")
                            ' A nonzero adjustment replaces the profit instead of adding to it.
                            ' For example, profit 120 with adjustment -5 passes -5.
                            If v_doubleAdj <> 0 Then
                                v_dbProfit = v_doubleAdj
                            End If

                            ' The event ID, heading flag and group flag are declared once outside
                            ' the loop, so the same variables are passed for every row.
                            RecreateCashEvent(v_Type, v_sFund, v_sStock, v_dtPlace, v_dtMatured, v_sFI, v_sCurr, v_rate, v_db, v_sCpCode, v_sBank,
                                          v_sRemark, v_sKeyby, v_Keyindate, v_EventId, v_blnHeading, dr("accplacedate"), v_blnGroup, dr("accmaturedate"), v_blnSel, v_dbProfit, v_sGroup,
                                          v_ObjMethod)

                        Next
                        ' Complete is reached only after every row has gone through
                        ' RecreateCashEvent without an exception.
                        v_TransDateTimeScope.Complete()
                    End Using

                Case "3", "4"


                    Dim v_strFundBreach, _strLimitChkResult As String

                    Dim v_taTran As DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                    v_taTran = New DsProCshFoTableAdapters.FoCshPositionTrnTableAdapter
                    ' One adapter and one connection serve all inserts in this branch.
                    v_taTran.Connection = FendarenCommon.GetConnection()

                    Dim MaxTransactionOptions As New TransactionOptions
                    MaxTransactionOptions.Timeout = New TimeSpan(0, 15, 0)

                    Using v_TransScope As New TransactionScope(TransactionScopeOption.Required, MaxTransactionOptions)

                        For intRow As Integer = 0 To v_DT.Rows.Count - 1
                            ' The result is reset to "F" for each row so that a breach on one row
                            ' does not carry over to the next.
                            _strLimitChkResult = "F"

                            If (Left(v_DT(intRow)("cashtype"), 1) = "F") Then
                                v_Type = "FP"
                            Else
                                v_Type = "RP"
                            End If
                            ' When the fund's SkipLimitCheck setting is true, both checks are
                            ' bypassed and the row stays "F".
                            If CBool(FendarenUtility.GetDesc("SkipLimitCheck", "aaDORDAVIOFundSdf", "qFundCode", v_DT(intRow)("fund"), "")) Then
                                _strLimitChkResult = "F"
                            Else
                                ' A limit of zero means no limit. The two checks run
                                ' independently, and either one sets "B". For example,
                                ' LimitRuleMax 1,000,000 with fundamount 1,200,000 gives "B".
                                If v_DT(intRow)("LimitRuleMax") <> 0 AndAlso v_DT(intRow)("fundamount") > v_DT(intRow)("LimitRuleMax") Then
                                    _strLimitChkResult = "B"

                                End If

                                If (v_DT(intRow)("LimitTenor") <> 0 AndAlso v_DT(intRow)("tenor") > v_DT(intRow)("LimitTenor")) Then
                                    _strLimitChkResult = "B"
                                End If

                            End If

                            Dim v_brate As Double = 0
                            Dim v_fxsource As Integer = 0
                            ' The fund's FX source setting is passed as the last argument when
                            ' converting between the fund currency and the stock currency on the
                            ' place date.
                            v_fxsource = FendarenUtility.GetDesc("FXSource", "aaDORDAVIOFundSdf", "qFundCode", v_DT(intRow)("fund"), "")
                            v_brate = FendarenUtility.GetExchgRate(CDate(v_DT(intRow)("placedate")), FendarenUtility.GetFundCurrency(v_DT(intRow)("fund")),
                                                                FendarenUtility.GetStockCurrency(v_DT(intRow)("stock")),
                                                                           1, "F", 3, "", "", v_fxsource)

                            ' The settlement date is derived from the place date by GetWeekDay.
                            Dim v_dtSettleDate As Date = FendarenUtility.GetWeekDay(v_DT(intRow)("placedate"), 0)

                            ' Each input row becomes one position row with a fresh "CSH" run
                            ' number. The amount is written twice as given and twice negated, and
                            ' the place date fills two date columns. The key-in date and user fill
                            ' both the created and modified pairs.
                            v_taTran.Insert(FendarenUtility.RiskkRunNo(g_CompanyID, "CSH"), v_DT(intRow)("group"), v_DT(intRow)("stock"),
                                        v_Type, 1, v_DT(intRow)("fund"), CDbl(v_DT(intRow)("rate").ToString), CType(v_DT(intRow)("matureprinciple"), Decimal),
                                        CType(v_DT(intRow)("amount"), Decimal), CType(v_DT(intRow)("amount"), Decimal), v_DT(intRow)("currency"),
                                        CType(v_DT(intRow)("amount") * -1, Decimal), CType(v_DT(intRow)("amount") * -1, Decimal),
                                        v_DT(intRow)("placedate"), v_DT(intRow)("placedate"), v_dtSettleDate, v_DT(intRow)("maturedate"),
                                        v_DT(intRow)("cashtype"), v_DT(intRow)("fi"), v_DT(intRow)("bankacc"), v_brate, v_DT(intRow)("custodian"), 0, _strLimitChkResult,
                                        "MF", "", v_DT(intRow)("breachid"), v_DT(intRow)("rollflag"), v_DT(intRow)("tenor"),
                                        v_DT(intRow)("dealer"), v_DT(intRow)("matureprofit"), v_DT(intRow)("remark"), v_DT(intRow)("valuationmethod"),
                                        v_DT(intRow)("keyindate"), v_DT(intRow)("keyinby"), v_DT(intRow)("keyindate"), v_DT(intRow)("keyinby"))

                        Next

                        ' All inserts commit together. An exception before this line rolls back
                        ' every row in the batch.
                        v_TransScope.Complete()

                    End Using
            End Select
        End If

    End Sub


    ''' <summary>
    ''' In "SAVE" mode it builds a new reservation. In any other mode it edits the existing rows
    ''' matching v_sReserveID. It returns True whenever no exception is thrown.
    ''' </summary>
    Public Function AddCashReservation(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String) As Boolean

        Dim v_taBl As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        v_taBl.Connection = FendarenCommon.GetConnection()

        Dim v_dtblBl As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable
        Dim v_drowBl As DsProCshBo.BoDORDAVIOCashReservationTrnRow

        ' The row is created from the table so that it carries the table's schema. In edit mode it
        ' is never used.
        v_drowBl = v_dtblBl.NewBoDORDAVIOCashReservationTrnRow 'must be called here (referred VB.net strong typed dataset)


        If v_sUpdateMode = "SAVE" Then  'SAVE or UPDATE, need to be control by UI Screen
            'new
            v_drowBl.qReserveID = FendarenUtility.RiskkRunNo(g_CompanyID, "RCH")
            v_drowBl.qFundCode = v_sFundCode
            v_drowBl.qCurrencyCode = v_sCurr
            v_drowBl.Remarks = v_sRemarks
            v_drowBl.Amount = v_dbAmount
            v_drowBl.ReserveDate = v_dtReserveStartDate
            v_drowBl.ReserveDateTill = v_dtReserveEndDate
            v_drowBl.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            v_drowBl.KeyInDate = FendarenUtility.G_dtSysNow()

            'add row to datatable
            v_dtblBl.Rows.Add(v_drowBl)
        Else
            'edit
            v_dtblBl = v_taBl.GetDataByqReserveID(g_CompanyID, v_sReserveID)

            ' Every row returned for the ID is overwritten with the new values and a fresh key-in
            ' stamp. If no row matches, nothing changes, but the method still returns True.
            For intRow = 0 To v_dtblBl.Rows.Count - 1
                v_dtblBl(intRow).qFundCode = v_sFundCode
                v_dtblBl(intRow).qCurrencyCode = v_sCurr
                v_dtblBl(intRow).Remarks = v_sRemarks
                v_dtblBl(intRow).Amount = v_dbAmount
                v_dtblBl(intRow).ReserveDate = v_dtReserveStartDate
                v_dtblBl(intRow).ReserveDateTill = v_dtReserveEndDate
                v_dtblBl(intRow).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                v_dtblBl(intRow).KeyInDate = FendarenUtility.G_dtSysNow()

            Next
        End If

        ' Update inserts rows in the Added state and updates rows in the Modified state, so the
        ' same call serves both modes.
        v_taBl.Update(v_dtblBl) 'update back to database

        Return True
    End Function

    ' changes for adding cash reserve in batch
    Public Function AddBatchCashReservation(ByVal DTCashReserve As DsProCshBo.BoDORDAVIOCashReservationTrnDataTable) As Boolean
        Dim v_taBl As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        v_taBl.Connection = FendarenCommon.GetConnection()

        Dim DRCashReserve As DsProCshBo.BoDORDAVIOCashReservationTrnRow

        ' Every incoming row gets a new "RCH" ID and the caller's key-in stamp, overwriting any
        ' values the caller supplied.
        For Each DRCashReserve In DTCashReserve.Rows

            DRCashReserve.qReserveID = FendarenUtility.RiskkRunNo(g_CompanyID, "RCH")
            DRCashReserve.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            DRCashReserve.KeyInDate = FendarenUtility.G_dtSysNow()

        Next

        ' Rows are written according to their RowState. There is no transaction scope, so a
        ' failure partway can leave earlier rows saved.
        v_taBl.Update(DTCashReserve) 'update back to database

        Return True
    End Function

    Public Function UpdateCashReservation(ByVal v_sReserveID As String) As Boolean

        Dim v_taBl As New DsProCshBoTableAdapters.BoDORDAVIOCashReservationTrnTableAdapter
        v_taBl.Connection = FendarenCommon.GetConnection()

        Dim v_dtblBl As New DsProCshBo.BoDORDAVIOCashReservationTrnDataTable

        v_dtblBl = v_taBl.GetDataByqReserveID(g_CompanyID, v_sReserveID)

        Return False
    End Function

    ' Generate Manual Journal for Bank Charges
    Public Function UploadBankChargestoMJ(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As DateTime,
                                          ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String) As Boolean
        ' It returns True on success and throws otherwise, so a caller never sees False.
        Dim v_blnSuccess As Boolean
        v_blnSuccess = False

        Dim v_dtblMJ As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim v_drowMJ As DsProGenBo.BoDORDAVIOManualJournalTrnRow
        Dim v_taMJ As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        Dim v_AmountMJ As Double
        Dim v_JournalID, v_GLCodeMJ As String

        v_taMJ.Connection = FendarenCommon.GetConnection()

        ' An empty table raises an exception instead of returning False.
        If v_DT.Rows.Count > 0 Then
            ' This uses a scope with default options, which means the default timeout applies,
            ' unlike the 15-minute scopes above.
            Dim v_TransDateTimeScope As New TransactionScope

            Using (v_TransDateTimeScope)

                For intRow As Integer = 0 To v_DT.Rows.Count - 1
                    ' Rows with a zero charge are skipped and use no journal ID.
                    If v_DT(intRow).BankCharges = 0 Then
                    Else
                        ' Each charge posts two legs that sum to zero: the charge on 710102 and
                        ' its negative on 500000. Both legs share one journal ID.
                        v_JournalID = FendarenUtility.RiskkRunNo(v_sCompanyID, "JV")
                        ' Each leg gets its own "MAN" GL key. For example, a charge of 25 gives
                        ' +25 and -25 under one JV number.
                        For x As Integer = 1 To 2
                            v_drowMJ = v_dtblMJ.NewBoDORDAVIOManualJournalTrnRow

                            If x = 1 Then
                                v_AmountMJ = v_DT(intRow).BankCharges
                                v_GLCodeMJ = "710102"

                            Else
                                v_AmountMJ = v_DT(intRow).BankCharges * -1
                                v_GLCodeMJ = "500000"
                            End If

                            With v_drowMJ
                                .GLKey = FendarenUtility.RiskkRunNo(v_sCompanyID, "MAN")
                                .JournalID = v_JournalID
                                ' The GL code is built as "0-prefix-currency-code". For example,
                                ' prefix "ABC", currency "USD" and leg one give
                                ' "0-ABC-USD-710102".
                                .GLCode = "0-" & v_DT(intRow).FundPrefix & "-" & v_sGlobalCurr & "-" & v_GLCodeMJ
                                .qFundCode = v_DT(intRow).qFundCode
                                .qCurrencyCode = v_sGlobalCurr
                                .AccDate = v_dtSettleDate
                                ' The description names the fund, the transaction code and the
                                ' counterparty. The event ID is appended only when it is not
                                ' "N/A".
                                .Description = "Bank Charges for " + .qFundCode + ": " + v_sTrnCode + ", " + v_DT(intRow).qCPCode
                                If (v_DT(intRow).qEventTrxId = "N/A") Then
                                Else
                                    .Description += ", " + v_DT(intRow).qEventTrxId
                                End If
                                .Amount = v_AmountMJ
                                .TrialBalanceRef = ""
                                .UnitPricingFlag = CommonFunctionOption.No
                                ' Rows are written as already approved, with approval time
                                ' 1900-01-01 and approver "N/A".
                                .ApprovalStatus = "A"
                                .AppDtTime = "1900-01-01"
                                .AppOrRejBy = "N/A"
                                .AutoPostFlag = 0
                                .KeyInDate = FendarenUtility.G_dtSysNow()
                                .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                            End With
                            v_dtblMJ.Rows.Add(v_drowMJ)
                        Next
                    End If
                Next

                ' All legs for all funds are saved in one Update inside the scope. A failure here
                ' skips Complete and rolls back the whole journal set.
                v_taMJ.Update(v_dtblMJ)
                v_TransDateTimeScope.Complete()
            End Using

        Else
            Throw New System.Exception("No Bank Charges to be uploaded into Manual Journal!")
        End If

        v_blnSuccess = True
        Return v_blnSuccess
    End Function

#End Region

End Class
End Namespace
