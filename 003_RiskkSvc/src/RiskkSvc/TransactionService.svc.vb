' Back-office booking and lookup operations, each handled as a separate request with no state kept
' on the class. Most operations create a new ClassEquity, EqtCalValue, ClassCash, ClassSBL or
' ClassTransaction and pass their arguments straight through. The rest create a typed table
' adapter, swap in the connection from FendarenCommon.GetConnection, and then query, or load, edit
' and save, a data table. Batch bookings loop over the rows of a DataTable whose column names must
' match what each loop reads. TransferGridViewTable and EqtTransfer wrap their loop in a
' TransactionScope, so the rows commit only once the loop finishes. BatchTranProcess has no scope
' and stops at the first failing row.
Namespace RiskkSvc
''' <summary>
''' WCF service for back-office transactions: equity deals, corporate-action declarations,
''' securities lending, trading loss, income adjustments and the Xenos import. Each operation
''' hands its work to the transaction classes or builds its own table adapter on a connection
''' from FendarenCommon.GetConnection.
''' </summary>
Public Class TransactionService
    Implements ITransactionService

#Region "Equity Deal"
    ''' <summary>
    ''' Hands every argument, in the same order, to ClassEquity.EqtDeal and returns its Boolean.
    ''' v_sErrMsg is ByRef, so whatever message EqtDeal sets comes back to the caller.
    ''' BatchTranProcess reaches the same class method directly, with 0 for v_Delete and empty
    ''' strings for the event ID and status.
    ''' </summary>
    Public Function EqtDeal(v_Delete As Integer, v_qTrnCode As String, v_qEventTrxID As String, v_qFundCode As String, v_qStockCode As String, v_qCPCode As String, v_CustodianCode As String, v_UnitFaceValue As Double, v_TranPrice As Double, v_WSPrice As Double, v_WSProfit As Double, v_WSSettledValue As Double, v_SCGrossProceed As Double, v_SCNetProceed As Double, v_MarriedDeal As String, v_TradeDate As Date, v_PayDate As Date, v_AccDate As Date, v_BrokerageFee As Double, v_ClearingFee As Double, v_StampDuty As Double, v_OtherFee As Double, v_VAT As Double, v_VATF As Double, v_SalesTax As Double, v_TransactionLevy As Double, v_GSTRevCharge As Double, v_CustodianFeeCC As Double, v_SettCurrency As String, v_ExchgRateSF As Double, v_Status As String, ByRef v_sErrMsg As String) As Boolean Implements ITransactionService.EqtDeal
        ' A new ClassEquity is created for each request; this service holds no instance between
        ' calls.
        Dim clsEqt As New ClassEquity
        Return clsEqt.EqtDeal(v_Delete, v_qTrnCode, v_qEventTrxID, v_qFundCode, v_qStockCode, v_qCPCode, v_CustodianCode, v_UnitFaceValue, v_TranPrice, v_WSPrice, v_WSProfit, v_WSSettledValue, v_SCGrossProceed, v_SCNetProceed, v_MarriedDeal, v_TradeDate, v_PayDate, v_AccDate, v_BrokerageFee, v_ClearingFee, v_StampDuty, v_OtherFee, v_VAT, v_VATF, v_SalesTax, v_TransactionLevy, v_GSTRevCharge, v_CustodianFeeCC, v_SettCurrency, v_ExchgRateSF, v_Status, v_sErrMsg)
    End Function

    ''' <summary>
    ''' Books the deal or event through ClassEquity.ExecuteEqtTran and returns an empty string; a
    ''' failure comes back as a fault.
    ''' </summary>
    Public Function UpdateEqtTransaction(ByVal v_sTrnID As String, ByVal v_sTrnCode As String,
          ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date,
          ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double,
          ByVal v_dSCNetProceed As Double, ByVal v_sCouterPartyCode As String,
          ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double,
          ByVal v_dSCStampDuty As Double, ByVal v_dOtherFee As Double, ByVal v_dGSTRevCharge As Double,
          ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double,
          ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String,
          ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date,
          ByVal v_sDealerKeyInBy As String, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date,
          ByVal v_dRatio As Double, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String,
          ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double,
          ByVal v_dTEDividendRate As Double, ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String,
          ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer,
          ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dWSPrice As Double,
          ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dVAT As Double,
          ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double,
          ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date,
          ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String) As String Implements ITransactionService.UpdateEqtTransaction
        Dim clsEqt As New ClassEquity
        ' The arguments are bound by position, so adding or reordering a contract parameter means
        ' changing this call in step with ExecuteEqtTran's own parameter list. Whatever
        ' ExecuteEqtTran returns is discarded here.
        clsEqt.ExecuteEqtTran(v_sTrnID, v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dTrnExchangeRate, v_dTrnUnitFaceValue,
                              v_dSCNetProceed, v_sCouterPartyCode, v_dSCBrokerageFee, v_dSCClearingFee, v_dSCStampDuty, v_dOtherFee, v_dGSTRevCharge,
                              v_sCustodianCode, v_dSCCustodianFee, v_dtSettlementDate, v_sMarriedDeal, v_dTranPrice, v_sRemarks, v_dtDealerKeyInDate,
                              v_sDealerKeyInBy, v_bManAccDate, v_dtAccDate, v_dRatio, v_sEntStockCode, v_sEntStockName, v_sEntStockDesc,
                              v_dExercisePrice, v_dTaxDividendRate, v_dTEDividendRate, v_dTaxRate, v_sEvtDecID, v_dtMaturityDate,
                              v_iRoundDecPoint, v_iRoundOpt, v_iTBasis, v_bManualCal, v_dWSPrice, v_dWSProfit, v_dWSSettledValue,
                              v_dVAT, v_dVATF, v_dSalesTax, v_dTransactionLevy, v_dOthDivFeeRate, v_dReinvestPrice, v_dtReinvestDate,
                              v_sSettleCurr, v_iByGrossProceed, v_sSourceCode)
        ' Reached only when ExecuteEqtTran returns without throwing; an exception leaves the
        ' method before this line, so the empty string only ever means success.
        Return ""
    End Function

    ''' <summary>
    ''' Books the rows of a corporate-event preview (ClassEquity.GetAfterCorpEvtList) one by one,
    ''' with manual calculation, so the amounts shown are the amounts booked: units from TranUFV,
    ''' net proceeds from NetProceed and, for dividends, the taxable and exempt proceeds, tax and
    ''' other charges from their columns. A stock merger (SM) lists each fund's two legs, and each
    ''' leg is booked under the stock of its row. All rows commit together. Returns the number of
    ''' rows booked, or 0 with the message in s_ErrMsg when any row fails.
    ''' </summary>
    Public Function TransferGridViewTable(ByVal dtGridView As DataTable, ByVal v_sTrnCode As String,
           ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date,
           ByVal v_dtSettlementDate As Date, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String,
           ByVal v_sDealerKeyInBy As String, ByVal v_dtAccDate As Date, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String,
           ByVal v_dExercisePrice As Double, ByVal v_dtMaturityDate As Date, ByVal v_iTBasis As Integer, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date,
           ByVal v_sSettleCurr As String, ByVal v_sEvtID As String, ByVal v_iByGrossProceed As Integer, Optional ByRef s_ErrMsg As String = "") As Integer Implements ITransactionService.TransferGridViewTable
        ' Counts the rows booked. The Catch resets it to 0, so a caller never sees a partial
        ' count: either every row's number or 0.
        Dim iDone As Integer = 0
        ' Work that enlists in this ambient transaction commits only if Complete has been called
        ' when the Using block disposes the scope. Leaving the block by any other path rolls it
        ' back.
        Using scope As New System.Transactions.TransactionScope
            Try
                ' Rows are booked in table order, each with its own ClassEquity. For example, a
                ' preview with three fund rows makes three ExecuteEqtTran calls and returns 3 when
                ' all of them succeed.
                For Each dr As DataRow In dtGridView.Rows
                    Dim clsEqt As New ClassEquity
                    ' IIf evaluates both branches, so the row must have a qStockCode column for
                    ' every transaction code, not just SM. Fees and custodian fee are 0,
                    ' counterparty and custodian "N/A", married deal "NO", and the key-in time
                    ' comes from RiskkUtility.G_dtSysNow. TaxAProceed, TaxExProceed and Tax fill
                    ' the positions UpdateEqtTransaction names as the dividend and tax rates, and
                    ' OthCharges fills the other-dividend-fee-rate position. A DBNull in any of
                    ' these numeric columns fails the conversion and, through the Catch, fails the
                    ' whole batch.
                    clsEqt.ExecuteEqtTran("", v_sTrnCode, dr("qFundCode"), IIf(v_sTrnCode = "SM", dr("qStockCode"), v_sStockCode), v_dtTradeDate, dr("ExRate"), dr("TranUFV"), dr("NetProceed"), "N/A",
                                          0, 0, 0, 0, 0, "N/A", 0, v_dtSettlementDate, "NO", v_dTranPrice, v_sRemarks, RiskkUtility.G_dtSysNow(), v_sDealerKeyInBy,
                                          True, v_dtAccDate, 0, v_sEntStockCode, v_sEntStockName, v_sEntStockDesc, v_dExercisePrice,
                                          dr("TaxAProceed"), dr("TaxExProceed"), dr("Tax"), v_sEvtID, v_dtMaturityDate, 0, 0, v_iTBasis, True,
                                          0, 0, 0, 0, 0, 0, 0, dr("OthCharges"), v_dReinvestPrice, v_dtReinvestDate, v_sSettleCurr, v_iByGrossProceed, v_sStockCode)
                    ' Incremented only after ExecuteEqtTran returns, so a row that throws is never
                    ' counted.
                    iDone = iDone + 1
                Next
                ' Called only after the last row, so a failure on any row skips it and the scope
                ' rolls back every row booked before it.
                scope.Complete()
            Catch ex As Exception
                ' Only the first failure's message is kept; the rows after it are never attempted.
                s_ErrMsg = ex.Message
                iDone = 0
            End Try
        End Using
        Return iDone
    End Function

    ''' <summary>
    ''' Rolls the equity positions a corporate event touched, from its accounting date: the
    ''' entitlement stock for SR, the portfolio stock otherwise, and for SO and SM the entitlement
    ''' stock as well. Without a manual accounting date the close cycle's business date is used.
    ''' </summary>
    Public Sub RollEQTCorpEvt(ByVal v_sEvtDecID As String, ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date,
          ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sEntStockCode As String, ByVal v_bManAccDate As Boolean,
          ByVal v_bManualCal As Boolean) Implements ITransactionService.RollEQTCorpEvt
        Dim clsEqt As New EqtCalValue
        ' The business date, at offset 0, of the close cycle that RiskkUtility.GetCloseCycle gives
        ' for this fund and stock. It is computed even when a manual accounting date is supplied,
        ' because it also decides the sixth argument of RollEQT below.
        Dim dtBizDate As Date = RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_sFundCode, v_sStockCode), 0)
        ' Without a manual date the caller's v_dtAccDate is ignored, which makes the comparison
        ' passed to RollEQT True.
        If Not v_bManAccDate Then
            v_dtAccDate = dtBizDate
        End If
        ' The sixth argument is True exactly when the accounting date equals the business date. It
        ' is True whenever no manual date was given, and False for a manual date three days before
        ' the business date. For SR only the entitlement stock is rolled here, and the portfolio
        ' stock is not rolled at all.
        clsEqt.RollEQT(v_dtAccDate, v_sFundCode, IIf(v_sTrnCode = "SR", v_sEntStockCode, v_sStockCode), "", True, v_dtAccDate = dtBizDate, -1)
        ' Or and And do not short-circuit, so every condition is evaluated. Trim treats Nothing
        ' and all-space codes as blank, so SO or SM without an entitlement code rolls the
        ' portfolio stock only.
        If (v_sTrnCode = "SO" Or v_sTrnCode = "SM") And Trim(v_sEntStockCode) <> "" Then
            clsEqt.RollEQT(v_dtAccDate, v_sFundCode, v_sEntStockCode, "", True, v_dtAccDate = dtBizDate, -1)
        End If
    End Sub

    Public Function GetTranByUTAccPayDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTranByUTAccPayDate
        ' The pattern used throughout: a new adapter per call, with its Connection replaced by the
        ' one from FendarenCommon.GetConnection before any query runs, so the query does not use
        ' the connection the adapter would otherwise build for itself.
        Dim ta As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Both dates go to the query unchanged; which rows fall between them is decided by the
        ' query, not here.
        Return ta.GetDataByUTAccPayDate(v_dtValDate, v_dtLstValDate)
    End Function

    Public Function GetUTTBBy2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As DsProGenBo.v_BoDORDAVIODailyTBMstDataTable Implements ITransactionService.GetUTTBBy2SpecDate
        Dim ta As New DsProGenBoTableAdapters.v_BoDORDAVIODailyTBMstTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Same two-date pattern as GetTranByUTAccPayDate, applied to the daily trial-balance
        ' master view.
        Return ta.GetData2Date(v_dtValDate, v_dtLstValDate)
    End Function
#End Region

#Region "Corporate Event"
    Public Function GetEvtDeclareIDLookUp(ByVal v_EvtDeclareID As String, ByVal v_sSelectTop As String) As DsProEqtBo.pBoEqtEvtDeclareTrnLookUpDataTable Implements ITransactionService.GetEvtDeclareIDLookUp
        Dim ta As New DsProEqtBoTableAdapters.pBoEqtEvtDeclareTrnLookUpTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' v_sSelectTop is passed to the lookup as text, not as a number; both arguments reach the
        ' query unchanged.
        Return ta.GetData(v_EvtDeclareID, v_sSelectTop)
    End Function

    Public Function GetEvtDeclareTrnByID(ByVal v_sEvtdeclareID As String) As DsProEqtBo.BoEqtEvtDeclareTrnDataTable Implements ITransactionService.GetEvtDeclareTrnByID
        Dim ta As New DsProEqtBoTableAdapters.BoEqtEvtDeclareTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Returns the declaration rows for one ID; an unknown ID gives an empty table rather than
        ' an error.
        Return ta.GetDataByID(v_sEvtdeclareID)
    End Function

    ''' <summary>
    ''' Every declaration of the date and cycle with its status: the event and uploaded filters
    ''' are left blank, where GenerateCorpEvt asks for the not-uploaded "F" ones only.
    ''' </summary>
    Public Function GetEvtDeclareTrnListNStatus(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer) As DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable Implements ITransactionService.GetEvtDeclareTrnListNStatus
        Dim ta As New DsProEqtBoTableAdapters.pBoEqtEvtDeclareTrnSelectStatusTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The two empty strings are the event and uploaded filters. g_CompanyID is not declared in
        ' this class and limits the list to that company.
        Return ta.GetData(v_dtExeDate, v_iCycle, "", "", g_CompanyID)
    End Function

    Public Function GetCurEqtCorpList(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String, ByVal v_sRightsCode As String) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectCurCorpDataTable Implements ITransactionService.GetCurEqtCorpList
        Dim ta As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectCurCorpTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' All four filters, including the master-holding switch and history date, go unchanged to
        ' the query.
        Return ta.GetCurEqtCorp(v_bMstHolding, v_dtHistoryDate, v_sStockCode, v_sRightsCode)
    End Function

    Public Function GetAfterCorpEvtList(ByVal v_sStockCode As String, ByVal v_sEntStokCode As String, ByVal v_sTrnCode As String,
           ByVal v_dtExDate As Date, ByVal v_dExePrice As Double, ByVal v_dRatio As Decimal,
           ByVal v_dTaxableRate As Double, ByVal v_dTaxExemptRate As Double, ByVal v_dTaxRate As Double,
           ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOption As Integer, ByVal v_iTBasis As Integer,
           ByVal v_bLiveMode As Boolean, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date,
           ByVal v_dtAccDate As Date,
           ByVal v_sSettCurr As String, ByVal v_iByGrossProceed As Integer) As DataTable Implements ITransactionService.GetAfterCorpEvtList
        Dim clsEqt As New ClassEquity
        ' TransferGridViewTable reads qFundCode, ExRate, TranUFV, NetProceed, TaxAProceed,
        ' TaxExProceed, Tax, OthCharges and qStockCode from the table it is given. A preview that
        ' is booked through it must therefore carry those columns. v_dRatio stays Decimal on the
        ' way through, unlike the Double rates beside it.
        Return clsEqt.GetAfterCorpEvtList(v_sStockCode, v_sEntStokCode, v_sTrnCode, v_dtExDate, v_dExePrice, v_dRatio, v_dTaxableRate, v_dTaxExemptRate, v_dTaxRate,
                                          v_iRoundDecPoint, v_iRoundOption, v_iTBasis, v_bLiveMode, v_dOthDivFeeRate, v_dReinvestPrice, v_dtReinvestDate,
                                          v_dtAccDate, v_sSettCurr, v_iByGrossProceed)
    End Function

    Public Function CalRatio(ByVal v_iRatioType As Integer, ByVal v_dOldUnit1 As Decimal, ByVal v_dNewBonusUnit As Decimal, ByVal v_dOldUnit2 As Decimal, ByVal v_dTotalUnit As Decimal) As Decimal Implements ITransactionService.CalRatio
        Dim clsEqt As New EqtCalValue
        ' Takes and returns Decimal values, unlike the Double amounts used elsewhere, and matches
        ' the Decimal ratio that GetAfterCorpEvtList accepts.
        Return clsEqt.CalRatio(v_iRatioType, v_dOldUnit1, v_dNewBonusUnit, v_dOldUnit2, v_dTotalUnit)
    End Function

    Public Function UpdateEqtCorpEvt(ByVal v_DTEqtCorpEvt As DsProEqtBo.BoEqtEvtDeclareTrnDataTable, ByVal v_bNewRecFlag As Boolean) As String Implements ITransactionService.UpdateEqtCorpEvt
        Dim clsEqt As New EqtCalValue
        ' Whether v_bNewRecFlag adds or changes the declaration is decided by EqtCalValue; its
        ' returned string is passed back unchanged.
        Return clsEqt.UpdateEqtCorpEvt(v_DTEqtCorpEvt, v_bNewRecFlag)
    End Function

    Public Function GetUnDeclareCorpEvt() As DsProEqtBo.BoEqtEvtDecTmpDataTable Implements ITransactionService.GetUnDeclareCorpEvt
        Dim clsEqt As New EqtCalValue
        ' Lists the pending declarations held in the BoEqtEvtDecTmp table type, as opposed to the
        ' declared ones that GetEvtDeclareTrnByID reads.
        Return clsEqt.GetUnDeclareCorpEvt()
    End Function

    Public Sub DeleteUnDeclareCorpEvt(ByVal v_sEvtID As String) Implements ITransactionService.DeleteUnDeclareCorpEvt
        Dim clsEqt As New EqtCalValue
        ' Goes to EqtCalValue.DeleteUnDeclareCorpEvt; DeleteDeclareCorpEvt below goes to a
        ' separate method, so the two kinds of declaration are removed by different code.
        clsEqt.DeleteUnDeclareCorpEvt(v_sEvtID)
    End Sub

    Public Sub DeleteDeclareCorpEvt(ByVal v_sEvtID As String) Implements ITransactionService.DeleteDeclareCorpEvt
        Dim clsEqt As New EqtCalValue
        ' The declared counterpart of DeleteUnDeclareCorpEvt, with the same single event-ID
        ' argument.
        clsEqt.DeleteDeclareCorpEvt(v_sEvtID)
    End Sub

    Public Function GetBoEqtEvtDeclareTrnByExeDate(ByVal v_dtCurBizDate As Date) As DsProEqtBo.BoEqtEvtDeclareTrnDataTable Implements ITransactionService.GetBoEqtEvtDeclareTrnByExeDate
        Dim ta As New DsProEqtBoTableAdapters.BoEqtEvtDeclareTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Declarations selected by execution date on the declaration table itself, with no cycle
        ' or status filter, unlike GetEvtDeclareTrnListNStatus.
        Return ta.GetDataByExeDate(v_dtCurBizDate)
    End Function

    Public Function GetTranByCycleEvtDecID(ByVal v_sEvtDecID As String, ByVal v_iCloseCycle As Integer) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTranByCycleEvtDecID
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Position transactions tied to one event declaration, limited to the close cycle given.
        Return ta.GetDataByCycleEvtDecID(v_sEvtDecID, v_iCloseCycle)
    End Function

    Public Sub GenerateCorpEvt(ByVal v_bExeDate As Boolean, ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByRef sMesg As String, ByVal v_sSettleCurr As String) Implements ITransactionService.GenerateCorpEvt
        Dim clsEqt As New EqtCalValue
        ' sMesg is ByRef, so the message EqtCalValue writes returns to the caller. v_bExeDate and
        ' v_sEvtDecList are forwarded unchanged.
        clsEqt.GenerateCorpEvt(v_bExeDate, v_dtExeDate, v_sEvtDecList, v_iCycle, sMesg, v_sSettleCurr)
    End Sub

    Public Sub UpdateSettleCurrByEvtID(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String) Implements ITransactionService.UpdateSettleCurrByEvtID
        Dim ta As New DsProEqtBoTableAdapters.BoEqtEvtDeclareTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' A load, edit and save sequence: every row with this ID is loaded, changed in memory,
        ' then written back by the adapter's update command.
        Dim dt As DsProEqtBo.BoEqtEvtDeclareTrnDataTable = ta.GetDataByID(v_sEvtID)
        ' An ID with no rows leaves the table empty, so the loop and the Update below do nothing
        ' and no error is raised.
        For Each dr As DsProEqtBo.BoEqtEvtDeclareTrnRow In dt
            dr.SettleCurr = v_sSettleCurr
        Next
        ' Update writes only rows whose state changed, so only the rows edited above reach the
        ' database.
        ta.Update(dt)
    End Sub

    ''' <summary>
    ''' Marks the declaration as generated ("T"), as GenerateCorpEvt does, so the date run, which
    ''' takes the "F" ones, leaves it alone.
    ''' </summary>
    Public Sub UpdateStatusByEvtID(ByVal v_sEvtID As String) Implements ITransactionService.UpdateStatusByEvtID
        Dim ta As New DsProEqtBoTableAdapters.BoEqtEvtDeclareTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The same load, edit and save steps as UpdateSettleCurrByEvtID, changing only the
        ' Uploaded column.
        Dim dt As DsProEqtBo.BoEqtEvtDeclareTrnDataTable = ta.GetDataByID(v_sEvtID)
        For Each dr As DsProEqtBo.BoEqtEvtDeclareTrnRow In dt
            dr.Uploaded = "T"
        Next
        ' An unknown ID loads no rows and writes nothing, so no status changes.
        ta.Update(dt)
    End Sub

    Public Sub DupEqtSecuritySdf(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String, ByVal v_sTargetStockName As String, ByVal v_sTargetStockDesc As String) Implements ITransactionService.DupEqtSecuritySdf
        ' Passes the fixed asset type "EQT" with the source and target codes, name and description
        ' to RiskkUtility.DupSecurity.
        RiskkUtility.DupSecurity("EQT", v_sSourceStockCode, v_sTargetStockCode, v_sTargetStockName, v_sTargetStockDesc)
    End Sub

    ''' <summary>
    ''' Books each row of the transfer (SK out of one fund, SJ into the other) through
    ''' ClassEquity.ExecuteEqtTran, all rows in one scope. The columns carry the position
    ''' transaction names.
    ''' </summary>
    Public Sub EqtTransfer(ByVal v_dtTransfer As DataTable) Implements ITransactionService.EqtTransfer
        ' There is no Try block: the first row that throws ends the method with that exception,
        ' and the scope is disposed without Complete, so no row of the transfer commits.
        Using scope As New System.Transactions.TransactionScope
            For Each dr As DataRow In v_dtTransfer.Rows
                Dim clsEqt As New ClassEquity
                ' The dealer key-in name is the caller's WCF identity, read from
                ' ServiceSecurityContext.Current, which is Nothing when the binding carries no
                ' security context. The maturity and reinvest dates use g_dtDefaultDate, manual
                ' calculation is False, and the manual accounting date flag is True, so each row's
                ' AccDate is used. The row's qStockCode is also passed as the last argument.
                clsEqt.ExecuteEqtTran("", dr("qTrnCode"), dr("qFundCode"), dr("qStockCode"), dr("TradeDate"), dr("ExchgRateSF"), dr("UnitFaceValue"), dr("SCNetProceed"), dr("qCPCode"),
                                      0, 0, 0, 0, 0, dr("CustodianCode"), 0, dr("PayDate"), "NO", dr("TranPrice"), dr("Remarks"), RiskkUtility.G_dtSysNow(),
                                      System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, True, dr("AccDate"), 0, "", "", "", 0, 0, 0, 0, "",
                                      g_dtDefaultDate, 0, 0, 0, False, 0, 0, 0, 0, 0, 0, 0, 0, 0, g_dtDefaultDate, dr("SettCurrency"), 0, dr("qStockCode"))
            Next
            ' Reached only when every row has booked; this is what lets the transfer commit when
            ' the scope is disposed.
            scope.Complete()
        End Using
    End Sub

    Public Function GetCDSAcc(ByVal v_sFundCode As String, ByVal v_sCPCode As String) As String Implements ITransactionService.GetCDSAcc
        Dim clsEqt As New EqtCalValue
        ' The fund and counterparty codes go unchanged to EqtCalValue.GetCDSAcc, whose string is
        ' returned as is.
        Return clsEqt.GetCDSAcc(v_sFundCode, v_sCPCode)
    End Function
#End Region

#Region "Transaction"
    Public Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                                                                     ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' All five filters go to the adapter query unchanged; matching is decided by the query.
        Return ta.GetDataByFund_Stock_CP_TradeDate_TrnCode(v_sFundCode, v_sStockCode, v_sCPCode, v_dtTradeDate, v_sTrnCode)
    End Function

    Public Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal v_sFundCode As String, ByVal v_sStockCode As String,
                                                                     ByVal v_sCPCode As String, ByVal v_dtPurchaseDate As Date, ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTransactionDataByPurchaseDate_ContraTrade
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Takes a purchase date beside the trade date, for matching a contra trade to its
        ' purchase.
        Return ta.GetDataByPurchaseDate_ContraTrade(v_sFundCode, v_sStockCode, v_sCPCode, v_dtPurchaseDate, v_dtTradeDate)
    End Function

    Public Function GetBoDORDAVIOPositionTrnByTradeDateCP_EQTSBL(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetBoDORDAVIOPositionTrnByTradeDateCP_EQTSBL
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Rows of the trade date and counterparty, selected by a query whose name ties it to
        ' equity and lending.
        Return ta.GetDataByTradeDateCP_EQTSBL(v_dtTradeDate, v_sCPCode)
    End Function

    ''' <summary>
    ''' A deal keyed in on the back office, so ClassCash takes the gross and net proceeds as given.
    ''' </summary>
    Public Sub ExecuteCshModule(ByVal v_sBatchProcess As Boolean, ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String,
                             ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date,
                             ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date,
                             ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double,
                             ByVal v_dTranYTM As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double,
                             ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double,
                             ByVal v_sCustodianCode As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String,
                             ByVal v_sSettleGroup As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double,
                             ByVal v_sRemarks As String, ByVal v_bManAccDate As Boolean, ByVal v_dIntReceive As Double, ByVal v_iRollOverFlag As Integer, ByVal v_bAutoSettleMaturity As Boolean,
                             ByVal v_iFoCshAccruedValuation As Integer,
                             ByRef r_sTrnIDNew As String) Implements ITransactionService.ExecuteCshModule
        Dim clsCash As New ClassCash
        ' True is inserted before v_iFoCshAccruedValuation; that is the back-office flag the
        ' summary refers to. r_sTrnIDNew is ByRef, so the transaction ID that ClassCash sets comes
        ' back to the caller.
        clsCash.ExecuteCshModule(v_sBatchProcess, v_sTrnID, v_sTrnCode, v_sFundCode, v_sStockCode, v_dtTradeDate, v_dtValueDate, v_dtPayDate, v_dtMaturityDate, v_dtAccDate,
                                 v_sCPCode, v_sSettCurrency, v_dExchangeRateSF, v_dTranYTM, v_dFaceValue, v_dCostSC, v_dCostFC, v_dGrossProceed, v_dNetProceed,
                                 v_sCustodianCode, v_dtDealerKeyInDate, v_sDealerKeyInBy, v_sSettleGroup, v_sSourceBankAccNo, v_dMstCostFC, v_sRemarks, v_bManAccDate,
                                 v_dIntReceive, v_iRollOverFlag, v_bAutoSettleMaturity, True, v_iFoCshAccruedValuation, r_sTrnIDNew)
    End Sub

    Public Function PropDeal(ByVal v_qFundCode As String,
        ByVal v_qStockCode As String, ByVal v_qParcelCode As String, ByVal v_qTrnCode As String,
        ByVal v_AccDate As Date, ByVal v_RentedFlag As Boolean, ByVal v_RentPerSF As Double,
        ByVal v_GrossRent As Double, ByVal v_StartDate As Date, ByVal v_RentPeriod As Double,
        ByVal v_RentFreePeriod As Double, ByVal v_RentDeposit As Double, ByVal v_RentDepositType As String,
        ByVal v_OtherDeposit As Double, ByVal v_TenantCode As String,
        ByRef v_sErrMsg As String, ByVal v_TradeDate As Date, ByVal v_CPCode As String,
        ByVal v_ExchangeRate As Double, ByVal v_BrokerageFee As Double,
        ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double,
        ByVal v_SettlementDate As Date, ByVal v_TranPrice As Double, ByVal v_Remarks As String, ByVal v_VAT As Double) As Boolean Implements ITransactionService.PropDeal
        ' Calls PropEVT on the class itself, with no instance created, keeping PropDeal's
        ' parameter order. v_sErrMsg is ByRef and carries PropEVT's message back.
        Return ClassRadarProperty.PropEVT(v_qFundCode, v_qStockCode, v_qParcelCode, v_qTrnCode, v_AccDate, v_RentedFlag, v_RentPerSF, v_GrossRent, v_StartDate, v_RentPeriod,
                                          v_RentFreePeriod, v_RentDeposit, v_RentDepositType, v_OtherDeposit, v_TenantCode, v_sErrMsg, v_TradeDate, v_CPCode,
                                          v_ExchangeRate, v_BrokerageFee, v_ClearingFee, v_StampDuty, v_SettlementDate, v_TranPrice, v_Remarks, v_VAT)
    End Function

    Public Function GetTransaction(ByVal v_sSQL As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTransaction
        Dim clsTran As New ClassTransaction
        ' The text in v_sSQL reaches ClassTransaction.GetTransaction unchanged.
        Return clsTran.GetTransaction(v_sSQL)
    End Function

    Public Function GetTransactionView(Optional ByVal ov_sFundCode As String = Nothing,
                                    Optional ByVal ov_sProdType As String = Nothing,
                                    Optional ByVal ov_sAssetClass As String = Nothing,
                                    Optional ByVal ov_sTrnCode As String = Nothing,
                                    Optional ByVal ov_sMasterID As String = Nothing,
                                    Optional ByVal ov_iReversalFlag As Integer = 0,
                                    Optional ByVal ov_sEventTrxID As String = Nothing,
                                    Optional ByVal ov_dtTradeStart As Date = Nothing,
                                    Optional ByVal ov_dtTradeEnd As Date = Nothing,
                                    Optional ByVal ov_iSettFlag As Integer = 0,
                                    Optional ByVal ov_sSQL As String = Nothing) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTransactionView
        Dim clsTran As New ClassTransaction
        ' Omitted dates arrive as Date's default value (1 January 0001) and omitted integers as 0,
        ' and they are forwarded by position. ClassTransaction therefore sees those values
        ' whenever a filter is left out.
        Return clsTran.GetTransactionView(ov_sFundCode, ov_sProdType, ov_sAssetClass, ov_sTrnCode, ov_sMasterID, ov_iReversalFlag, ov_sEventTrxID, ov_dtTradeStart, ov_dtTradeEnd, ov_iSettFlag, ov_sSQL)
    End Function

    ''' <summary>
    ''' Books each row as a new equity deal through ClassEquity.EqtDeal; the columns carry the
    ''' position transaction names. v_iDone counts the rows booked; the first failure stops the
    ''' batch and comes back as a fault with EqtDeal's message.
    ''' </summary>
    Public Sub BatchTranProcess(ByVal v_DT As DataTable, ByRef v_iDone As Integer) Implements ITransactionService.BatchTranProcess
        ' No TransactionScope here: each row is booked by its own EqtDeal call. A failure stops
        ' the loop, but the rows already passed stay as EqtDeal left them.
        For Each dr As DataRow In v_DT.Rows
            Dim clsEqt As New ClassEquity
            Dim sErrMsg As String = ""
            ' v_Delete is 0, the event ID and status are empty, and every other value comes from
            ' the row's column of the same name. A DBNull in a numeric or date column fails the
            ' conversion before EqtDeal is called.
            If Not clsEqt.EqtDeal(0, dr("qTrnCode"), "", dr("qFundCode"), dr("qStockCode"), dr("qCPCode"), dr("CustodianCode"), dr("UnitFaceValue"), dr("TranPrice"),
                                  dr("WSPrice"), dr("WSProfit"), dr("WSSettledValue"), dr("SCGrossProceed"), dr("SCNetProceed"), dr("MarriedDeal"), dr("TradeDate"), dr("PayDate"),
                                  dr("AccDate"), dr("BrokerageFee"), dr("ClearingFee"), dr("StampDuty"), dr("OtherFee"), dr("VAT"), dr("VATF"), dr("SalesTax"),
                                  dr("TransactionLevy"), dr("GSTRevCharge"), dr("CustodianFeeCC"), dr("SettCurrency"), dr("ExchgRateSF"), "", sErrMsg) Then
                ' Throwing ends the operation here, so the caller gets the fault carrying sErrMsg
                ' rather than the count reached so far.
                Throw New Exception(sErrMsg)
            End If
            ' v_iDone is added to, never reset. A caller that passes 5 and books three rows gets
            ' 8, so pass 0 to get the count of this batch alone.
            v_iDone = v_iDone + 1
        Next
    End Sub

    Public Function GetTranByEventID(ByVal TranID As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetTranByEventID
        Dim clsTran As New ClassTransaction
        ' Forwards the ID, named TranID here, to ClassTransaction.GetTranByEventID.
        Return clsTran.GetTranByEventID(TranID)
    End Function

    Public Sub UpdateBoDORDAVIOPositionTrn(ByVal v_DT As DsProGenBo.BoDORDAVIOPositionTrnDataTable) Implements ITransactionService.UpdateBoDORDAVIOPositionTrn
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Update inserts, changes or deletes each row according to its RowState, so rows sent back
        ' unchanged are left alone.
        ta.Update(v_DT)
    End Sub
#End Region

#Region "Trading Loss"
    Public Function SaveFoTradingLossTrn(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean Implements ITransactionService.SaveFoTradingLossTrn
        Dim ta As New DsProRskMoTableAdapters.FoDORDAVIOTradingLostTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Update decides insert or update from each row's state, and any failure throws; the True
        ' below therefore only means Update returned.
        ta.Update(DT)
        Return True
    End Function

    Public Function UpdateFoTradingLossTrn(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean Implements ITransactionService.UpdateFoTradingLossTrn
        Dim ta As New DsProRskMoTableAdapters.FoDORDAVIOTradingLostTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The same body as SaveFoTradingLossTrn; whether rows are inserted or changed depends only
        ' on their RowState.
        ta.Update(DT)
        Return True
    End Function

    Public Function GetTradingLossTrn() As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable Implements ITransactionService.GetTradingLossTrn
        Dim ta As New DsProRskMoTableAdapters.FoDORDAVIOTradingLostTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Every trading-loss row, with no filter.
        Return ta.GetData()
    End Function

    Public Function GetBndTradingLossTrn() As DsProEqtFo.v_FoTrdLossBndDataTable Implements ITransactionService.GetBndTradingLossTrn
        Dim ta As New DsProEqtFoTableAdapters.v_FoTrdLossBndTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Reads a bond trading-loss view from the front-office dataset rather than the table
        ' behind GetTradingLossTrn.
        Return ta.GetData()
    End Function

    Public Function GetTradingLostByID(ByVal qTradeLostID As String) As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable Implements ITransactionService.GetTradingLostByID
        Dim ta As New DsProRskMoTableAdapters.FoDORDAVIOTradingLostTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' An unknown ID returns an empty table.
        Return ta.GetDataBy(qTradeLostID)
    End Function
#End Region

#Region "SBL"
    Public Function GetBoDORDAVIOPositionTrn_SBL_Outstanding(ByVal v_dtBizDate As Date, ByVal v_sStockCode As String, ByVal v_sFundCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements ITransactionService.GetBoDORDAVIOPositionTrn_SBL_Outstanding
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The business date, stock and fund go to the outstanding-lending query unchanged.
        Return ta.GetDataBySBLOutstanding(v_dtBizDate, v_sStockCode, v_sFundCode)
    End Function

    Public Function SBLDeal(ByVal v_sqEventTrxID As String,
                 ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sqTrnCode As String,
                 ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date,
                 ByVal v_dUnitFaceValue As Double,
                 ByVal v_sCLACode As String,
                 ByVal v_dFeeRate As Double,
                 ByRef v_sErrMsg As String,
                 ByVal v_dtSettleDate As Date) As Boolean Implements ITransactionService.SBLDeal
        Dim clsSBL As New ClassSBL
        ' v_sErrMsg is ByRef, so ClassSBL's message returns to the caller; the CLA code and fee
        ' rate are forwarded as given.
        Return clsSBL.SBLDeal(v_sqEventTrxID, v_sFundCode, v_sStockCode, v_sqTrnCode, v_dtTradeDate, v_dtMaturityDate, v_dUnitFaceValue, v_sCLACode, v_dFeeRate, v_sErrMsg, v_dtSettleDate)
    End Function

    ''' <summary>
    ''' Recalls the whole quantity still lent under the parcel on the cycle's business date,
    ''' through ClassSBL.ExecuteSBLMaturity. The lent quantity is the current master row of the
    ''' parcel (master ID fund*parcel).
    ''' </summary>
    Public Function SBLAdHodMaturity(ByVal v_sTrnID As String,
                                  ByVal v_iCycle As Integer, ByVal v_dtSettleDate As Date) As Boolean Implements ITransactionService.SBLAdHodMaturity
        Dim taTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        taTran.Connection = FendarenCommon.GetConnection
        ' v_sTrnID is looked up as an event ID, so it must be the ID of the lending deal itself.
        Dim dtTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable = taTran.GetDataByEventID(v_sTrnID)
        If dtTran.Rows.Count = 0 Then
            ' Stops before any recall is booked when the deal is not found.
            Throw New Exception("Transaction " & v_sTrnID & " not found!")
        End If
        Dim taMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        taMst.Connection = FendarenCommon.GetConnection
        ' Only the first transaction row's master ID is used, with master flag 1 to select the
        ' current row.
        Dim dtMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable = taMst.GetDataByMasterFlagNMasterID(1, dtTran(0).qMasterID)
        If dtMst.Rows.Count = 0 Then
            Throw New Exception("Outstanding position of " & v_sTrnID & " not found!")
        End If
        Dim clsSBL As New ClassSBL
        ' The recall date is the business date of v_iCycle at offset 0, and the quantity is the
        ' whole current master UnitFaceValue. A master holding 10,000 units is recalled for
        ' 10,000. The final 0 is the v_iRecallReturn argument of ExecuteSBLMaturity.
        Return clsSBL.ExecuteSBLMaturity(RiskkUtility.GetBoBizDate(v_iCycle, 0), v_dtSettleDate, v_sTrnID, dtMst(0).UnitFaceValue, 0)
    End Function

    Public Function GetSBLBillingTran(ByVal v_sCPCode As String, ByVal v_dtAccDate As Date) As dsBelnoVelBo.SBLBillingAmountTrnDataTable Implements ITransactionService.GetSBLBillingTran
        Dim ta As New dsBelnoVelBoTableAdapters.SBLBillingAmountTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Billing amounts for one counterparty on one accounting date.
        Return ta.GetDataByCPCodeAccDate(v_sCPCode, v_dtAccDate)
    End Function

    Public Function GetTotalSBLUnitByFundByStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double Implements ITransactionService.GetTotalSBLUnitByFundByStock
        ' Delegates to RiskkUtility.GetTotalSBLUnit with the fund and stock codes.
        Return RiskkUtility.GetTotalSBLUnit(v_sFundCode, v_sStockCode)
    End Function

    Public Function GetSBLGeneratedTran(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As dsBelnoVelBo.v_BoDORDAVIOPositionTrnXtraDataTable Implements ITransactionService.GetSBLGeneratedTran
        Dim ta As New dsBelnoVelBoTableAdapters.v_BoDORDAVIOPositionTrnXtraTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Transactions produced by the billing run for the trade date, stock and counterparty.
        Return ta.GetSBLBillingGeneratedTran(v_dtTradeDate, v_sStockCode, v_sCPCode)
    End Function

    Public Function GetSBLBillingDrillDown(ByVal v_dtBillDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer) As dsBelnoVelBo.pSBLBillingDrillDownDataTable Implements ITransactionService.GetSBLBillingDrillDown
        Dim ta As New dsBelnoVelBoTableAdapters.pSBLBillingDrillDownTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' v_iMode goes to the drill-down query unchanged; the query decides what each mode
        ' returns.
        Return ta.GetData(v_dtBillDate, v_sCPCode, v_sStockCode, v_iMode)
    End Function

    Public Function GetUnsettleSBLTrn(ByVal PayDate As Date) As DsProGenBo.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable Implements ITransactionService.GetUnsettleSBLTrn
        Dim ta As New DsProGenBoTableAdapters.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Fixed to the "SBL" product type and scoped by g_CompanyID; only the pay date comes from
        ' the caller.
        Return ta.GetDataByPayDateProductType(g_CompanyID, PayDate, "SBL")
    End Function

    Public Sub AddSBLBillingTrn(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dBillAmount As Double, ByVal v_sMstID As String, ByVal v_sRemarks As String) Implements ITransactionService.AddSBLBillingTrn
        Dim clsSBL As New ClassSBL
        ' The order differs from this method's parameters: v_sRemarks comes before v_dBillAmount
        ' and v_sMstID. Keep it that way if either signature changes.
        clsSBL.AddSBLBillingTrn(v_sStockcode, v_sAgentCode, v_dtAccDate, v_dtSettDate, v_sRemarks, v_dBillAmount, v_sMstID)
    End Sub

    Public Sub UpdateSBLBillingStatus(ByVal v_iFlag As Integer, ByVal v_sStock As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_sMstID As String) Implements ITransactionService.UpdateSBLBillingStatus
        Dim clsSBL As New ClassSBL
        ' Reordered as well: the accounting date moves ahead of the stock and counterparty codes,
        ' matching UpdateTransMstBillingStatus.
        clsSBL.UpdateTransMstBillingStatus(v_iFlag, v_dtAccDate, v_sStock, v_sCPCode, v_sMstID)
    End Sub

    ''' <summary>
    ''' The current (flag 1) master rows of the stock that are lending positions.
    ''' </summary>
    Public Function GetMstSBLByStock(ByVal v_sStockCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements ITransactionService.GetMstSBLByStock
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Dim dt As DsProGenBo.BoDORDAVIOPositionMstHstDataTable = ta.GetDataByMstStockCode(v_sStockCode)
        ' Select returns an array of matching rows, so removing rows from the table while looping
        ' over that array is allowed. Looping over dt.Rows directly would fail once the collection
        ' changed.
        For Each dr As DsProGenBo.BoDORDAVIOPositionMstHstRow In dt.Select("qProductType <> 'SBL'")
            ' Remove takes the row out of the table instead of marking it Deleted, so passing the
            ' result to Update would not delete those rows from the database.
            dt.Rows.Remove(dr)
        Next
        Return dt
    End Function

    Public Function ExecuteSBLMaturity(ByVal v_dtRecallDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sParcelID As String, ByVal v_dRecallQty As Double, ByVal v_iRecallReturn As Integer) As Boolean Implements ITransactionService.ExecuteSBLMaturity
        Dim clsSBL As New ClassSBL
        Return clsSBL.ExecuteSBLMaturity(v_dtRecallDate, v_dtSettleDate, v_sParcelID, v_dRecallQty, v_iRecallReturn)
    End Function

    ''' <summary>
    ''' Recalls are booked as ZM rows on the lending master with negative units, so the matured
    ''' quantity is the sum of the unreversed ZM units, turned positive.
    ''' </summary>
    Public Function GetSBLTotalMaturedUnitByMasterID(ByVal v_sMasterID As String) As Double Implements ITransactionService.GetSBLTotalMaturedUnitByMasterID
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        Dim dTotal As Double = 0
        ' Every ZM row of the master is read. For example, unreversed units of -300 and -200 plus
        ' a reversed -100 give 500, and a master with no recalls gives 0.
        For Each dr As DsProGenBo.BoDORDAVIOPositionTrnRow In ta.GetDataByTrnCodeMasterID("ZM", v_sMasterID)
            ' Reversed recalls are skipped so they do not count toward the matured quantity.
            If dr.ReversalFlag = ReversalStatus.Normal Then
                dTotal = dTotal + Math.Abs(CDbl(dr.UnitFaceValue))
            End If
        Next
        Return dTotal
    End Function

    ''' <summary>
    ''' The lending agent (CLA) is booked as the deal's counterparty; "" when the parcel is not found.
    ''' </summary>
    Public Function GetCLAByParcelID(ByVal v_sParcelID As String) As String Implements ITransactionService.GetCLAByParcelID
        Dim ta As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The parcel ID is looked up as an event ID, the same way SBLAdHodMaturity does.
        Dim dt As DsProGenBo.BoDORDAVIOPositionTrnDataTable = ta.GetDataByEventID(v_sParcelID)
        If dt.Rows.Count > 0 Then
            ' When more than one row matches, the counterparty of the first row returned by the
            ' query is used.
            Return dt(0).qCPCode
        End If
        Return ""
    End Function

    Public Sub RollSBLMaturityInterest() Implements ITransactionService.RollSBLMaturityInterest
        Dim clsSBL As New ClassSBL
        ' The service name mentions maturity interest, but the call goes to
        ' ClassSBL.RollSBLInterest with no arguments.
        clsSBL.RollSBLInterest()
    End Sub

    Public Function GetSBLHoldingView(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsBelnoVelBo.sp_SBLHoldingViewDataTable Implements ITransactionService.GetSBLHoldingView
        Dim ta As New dsBelnoVelBoTableAdapters.sp_SBLHoldingViewTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The business date, fund and stock go to the holding-view query unchanged.
        Return ta.GetData(v_dtBizDate, v_sFundCode, v_sStockCode)
    End Function

    Public Function GetSBLInterestByMasterIDDate(ByVal v_sMasterID As String, ByVal v_dtInterestDate As Date, ByVal v_dMaturedQuantity As Double) As Double Implements ITransactionService.GetSBLInterestByMasterIDDate
        Dim clsSBL As New ClassSBL
        ' The matured quantity comes from the caller; it is not computed here.
        Return clsSBL.GetSBLInterestByMasterIDDate(v_sMasterID, v_dtInterestDate, v_dMaturedQuantity)
    End Function
#End Region

#Region "Income Adjustment"
    Public Function IncomeAdjUpdateTran(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double,
                           ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double,
                           ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double,
                           ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double,
                           ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date) As String Implements ITransactionService.IncomeAdjUpdateTran
        Dim clsTran As New ClassTransaction
        ' IncomeAdjSplitTran below has the same parameters but calls a different ClassTransaction
        ' method; only the method chosen tells an update from a split.
        Return clsTran.IncomeAdjUpdateTransaction(v_sTrnID, v_SCGrossProceed, v_SCNetProceed, v_BrokerageFee, v_ClearingFee, v_StampDuty, v_OtherFee, v_VAT, v_TranProceed,
                                                  v_TranIncome, v_TranGains, v_TranAmortAccre, v_TranExpenses, v_TranBuyCapital, v_CummFV, v_TranPreAcq, v_CummCost,
                                                  v_Remarks, v_chkBackDated, v_AccDate, v_RevDate)
    End Function

    Public Function IncomeAdjSplitTran(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double,
                           ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double,
                           ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double,
                           ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double,
                           ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date) As String Implements ITransactionService.IncomeAdjSplitTran
        Dim clsTran As New ClassTransaction
        ' Returns ClassTransaction's string unchanged, as IncomeAdjUpdateTran does.
        Return clsTran.IncomeAdjSplitTransaction(v_sTrnID, v_SCGrossProceed, v_SCNetProceed, v_BrokerageFee, v_ClearingFee, v_StampDuty, v_OtherFee, v_VAT, v_TranProceed,
                                                 v_TranIncome, v_TranGains, v_TranAmortAccre, v_TranExpenses, v_TranBuyCapital, v_CummFV, v_TranPreAcq, v_CummCost,
                                                 v_Remarks, v_chkBackDated, v_AccDate, v_RevDate)
    End Function
#End Region

#Region "Xenos Import"
    ''' <summary>
    ''' Imported rows that failed validation carry UploadFlag "E".
    ''' </summary>
    Public Function GetFoDORDAVIOTransactionTrn_Error() As DsProGenFo.FoDORDAVIOTransactionTrnDataTable Implements ITransactionService.GetFoDORDAVIOTransactionTrn_Error
        Dim ta As New DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' A literal flag; GetFoDORDAVIOTransactionTrnByUploadFlagEXC uses the same query with
        ' "EXC".
        Return ta.GetDataByUploadFlag("E")
    End Function

    Public Sub UpdateFoDORDAVIOTransactionTrn(ByVal v_DT As DsProGenFo.FoDORDAVIOTransactionTrnDataTable) Implements ITransactionService.UpdateFoDORDAVIOTransactionTrn
        Dim ta As New DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' Saves edits to the imported rows by RowState, for example after ValidateXenosImportData
        ' has changed them.
        ta.Update(v_DT)
    End Sub

    Public Function GetFoDORDAVIOTransactionTrn_ErrorCount() As Double Implements ITransactionService.GetFoDORDAVIOTransactionTrn_ErrorCount
        ' Loads every error row just to count them; Rows.Count is an Integer widened to the Double
        ' return type.
        Return GetFoDORDAVIOTransactionTrn_Error().Rows.Count
    End Function

    Public Sub ValidateXenosImportData(ByRef r_DT As DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_bFix As Boolean) Implements ITransactionService.ValidateXenosImportData
        ' r_DT is ByRef, so changes ClassIntegration makes, including a replaced table, reach the
        ' caller. The method is called on the class itself, with no instance.
        ClassIntegration.ValidateXenosImportData(r_DT, v_bFix)
    End Sub

    Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC() As DsProGenFo.FoDORDAVIOTransactionTrnDataTable Implements ITransactionService.GetFoDORDAVIOTransactionTrnByUploadFlagEXC
        Dim ta As New DsProGenFoTableAdapters.FoDORDAVIOTransactionTrnTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The same adapter query as the error list, with the "EXC" flag.
        Return ta.GetDataByUploadFlag("EXC")
    End Function

    Public Function GetXenosSchedulerExceptionCount() As Integer Implements ITransactionService.GetXenosSchedulerExceptionCount
        ' Like the error count, this loads the whole exception list and returns its row count.
        Return GetXenosSchedulerException().Rows.Count
    End Function

    Public Function GetXenosSchedulerException() As dsSDFGeneral.aaDORDAVIOAuditLogDataTable Implements ITransactionService.GetXenosSchedulerException
        Dim ta As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter
        ta.Connection = FendarenCommon.GetConnection
        ' The audit-log rows selected by the adapter's Xenos exception query, with no parameters.
        Return ta.GetDataByXenosException()
    End Function
#End Region

End Class
End Namespace
