' Moves a cash placement from one fund to another and reverses such a move, going by the
' RP/FP/RW/FW transaction codes and the "REPO/FD OWNERSHIP TRANSFER" remark. executeUpliftProcess
' runs its steps inside one TransactionScope, in this order: NewPlacement books the placement in
' the receiving fund through ExecuteCshModule, UploadJournal writes two manual journal rows for
' the interest, and two ClassCapital.ExecuteCapModule calls record capital for the receiving and
' the source fund. ReverseUpliftmentProcess finds the live RW/FW event for a master ID, reverses
' it, books a zero-amount adjustment through CreateNewTrnToUpdateMaturityDateForUpliftmentReversal
' and rolls the cash position, all in one scope. The Upd* and CshUpd* helpers rewrite rate,
' maturity date, valuation and audit fields on transaction and master/history rows, and take the
' user name from the current WCF security context. SaveCashTransfer passes each row of a caller's
' table to RecreateCashEvent.
Imports System.Transactions

Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue

    ''' <summary>
    ''' Returns False only when NewPlacement or UploadJournal returns False. Both of those, as
    ''' written, either return True or throw. A failure therefore shows up as an exception, the
    ''' scope is left without Complete, and nothing is committed. r_sErrMesg is not assigned here.
    ''' </summary>
    Public Function executeUpliftProcess(
        ByVal v_sTrnCode As String,
         ByVal v_sUpliftCshID As String,
         ByVal v_sStockCode As String,
         ByVal v_dbRate As System.Double,
         ByVal v_dbUnitFaceValue As System.Double,
         ByVal v_bManAccDate As System.Boolean,
         ByVal v_dtAccDate As System.DateTime,
         ByVal v_dtTradeDate As System.DateTime,
         ByVal v_dtMaturityDate As System.DateTime,
         ByVal v_sCPCode As System.String,
         ByVal v_iCycle As System.Int32,
         ByVal v_sFundcode As System.String,
         ByVal VarsCustodian As System.String,
         ByVal v_sSourceBankAccNo As System.String,
         ByVal v_sSettCcy As System.String,
         ByVal v_dbCostFC As System.Double,
         ByVal v_dbCostSC As System.Double,
         ByVal v_dbGrossProceed As System.Double,
         ByVal v_dbExchRateSF As System.Double,
         ByVal v_dbNetProceed As System.Double,
         ByVal v_dbMstCostFC As System.Double,
         ByVal v_sRemarks As System.String,
         ByVal v_dbIntReceive As System.Double,
         ByVal v_sTransfer As System.Boolean,
         ByVal v_sFundCodeTransfer As System.String,
         ByVal v_sCPCodeTransfer As System.String,
         ByVal v_sSourceBankAccNoTransfer As System.String,
         ByVal v_dtAccDateTransfer As System.DateTime,
         ByVal v_sTrnIDCapital As System.String,
         ByVal v_sKeyInBy As System.String,
         ByVal v_dtDealerKeyInDate As System.DateTime,
         ByRef r_sErrMesg As System.String) As Boolean

        ' Every step below joins this ambient transaction. An exception or early Return before
        ' scope.Complete makes Dispose roll back the placement, the journal and the capital
        ' entries together.
        Using scope As Global.System.Transactions.TransactionScope = New Global.System.Transactions.TransactionScope()


            ' v_sTrnCode is passed as the cash type, so "RW" yields an "RP" placement and any
            ' other code yields "FP". The fund and bank account used are the transfer-side ones,
            ' not v_sFundcode and v_sSourceBankAccNo.
            If Not Me.NewPlacement(v_sStockCode, v_dbRate, v_dbUnitFaceValue, v_dtTradeDate, v_dtMaturityDate, v_sCPCode, v_sTrnCode, v_sFundCodeTransfer, v_sSourceBankAccNoTransfer, v_dbCostSC, v_dbCostFC, v_dbGrossProceed, v_dbMstCostFC, v_dtDealerKeyInDate, v_sKeyInBy) Then Return False

            ' Books the interest v_dbIntReceive to the receiving fund on the transfer accounting
            ' date. It must run inside the same scope as the placement so the two commit or roll
            ' back together.
            If Not Me.UploadJournal(v_dbUnitFaceValue, v_sFundCodeTransfer, v_dtAccDateTransfer, v_dbIntReceive, v_dtDealerKeyInDate, v_sKeyInBy) Then Return False

            Dim cCapTran As New ClassCapital

            Dim curTranID As String = ""
            Dim sErrMesg As String = ""

            Dim dbNetCapPayable As Double = 0

            ' Both parts are made positive before adding, so the sign of each input does not
            ' matter. For example, a face value of 100000 and interest of -1250.50 give 101250.50.
            dbNetCapPayable = System.Math.Abs(v_dbUnitFaceValue) + System.Math.Abs(v_dbIntReceive)

            ' The first call posts to the receiving fund and its bank account, with amount
            ' -dbNetCapPayable (for example -101250.50) and a positive exchange rate. The next
            ' call mirrors it for the source fund and bank account, with +dbNetCapPayable and the
            ' exchange rate negated, and passes curTranID where this call passes sErrMesg. Neither
            ' return value is checked, so only an exception stops the flow.
            cCapTran.ExecuteCapModule(True, sErrMesg, v_iCycle, v_bManAccDate, v_dtAccDate,
                                      "CR",
                                      v_sFundCodeTransfer, v_sStockCode, v_dtTradeDate,
                                      "CAPT", dbNetCapPayable, v_dtAccDate, v_sSourceBankAccNoTransfer, v_dtDealerKeyInDate, v_sRemarks, v_sKeyInBy,
                                      v_dbExchRateSF, -1 * dbNetCapPayable, dbNetCapPayable, 1, 1, 0, v_sCPCode, "CSH", curTranID, "", "", 0, 0, "")


            'Capital Withdrawal
            cCapTran.ExecuteCapModule(False, curTranID, v_iCycle, v_bManAccDate, v_dtAccDate,
                                     "CR",
                                     v_sFundcode, v_sStockCode, v_dtTradeDate,
                                     "CAPT", dbNetCapPayable, v_dtAccDate, v_sSourceBankAccNo, v_dtDealerKeyInDate, v_sRemarks, v_sKeyInBy,
                                     -1 * v_dbExchRateSF, dbNetCapPayable, dbNetCapPayable, 1, 1, 0, v_sCPCode, "CSH", curTranID, "", "", 0, 0, "")

            ' Reached only when no earlier step threw or returned. This is the single commit point
            ' for the whole uplift.
            scope.Complete()
        End Using

        ' Because this Return comes after End Using, True means the scope was completed.
        Return True
    End Function

    ''' <summary>
    ''' Looks up a status value for the uplift cash ID through ClassMaster. It then passes that
    ''' status, together with every input, to ExecuteCshModule inside a transaction scope. The error
    ''' message argument is passed but not read afterwards, so failure is only visible as an
    ''' exception.
    ''' </summary>
    Public Sub UpliftMM(ByVal v_sUpliftCshID As System.String,
                             ByVal v_dbRate As System.Double,
                             ByVal v_sTransfer As System.Boolean,
                             ByVal v_sTrnCode As System.String,
                             ByVal v_sFundCode As System.String,
                             ByVal v_sStockCode As System.String,
                             ByVal v_dtTradeDate As System.DateTime,
                             ByVal v_dtValueDate As System.DateTime,
                             ByVal v_dtPayDate As System.DateTime,
                             ByVal v_dtMaturityDate As System.DateTime,
                             ByVal v_dtAccDate As System.DateTime,
                             ByVal v_sCPCode As System.String,
                             ByVal v_sSettCurrency As System.String,
                             ByVal v_dExchangeRateSF As System.Double,
                             ByVal v_dFaceValue As System.Double,
                             ByVal v_dCostSC As System.Double,
                             ByVal v_dCostFC As System.Double,
                             ByVal v_dGrossProceed As System.Double,
                             ByVal v_dNetProceed As System.Double,
                             ByVal v_sCustodianCode As System.String,
                             ByVal v_sSourceBankAccNo As System.String,
                             ByVal v_dMstCostFC As System.Double,
                             ByVal v_sRemarks As System.String,
                             ByVal v_dIntReceive As System.Double,
                             ByVal v_sParcelID As System.String,
                             ByVal v_dtDealerKeyInDate As System.DateTime,
                             ByVal v_sKeyInBy As System.String)

        Dim dtMstHst As New DsProCshBo.BoDORDAVIOPositionMstHstDataTable
        Dim adpMstHst As New DsProCshBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim iStatus As Integer
        Dim sErrMesg As String = ""

        Using scope As System.Transactions.TransactionScope = _
           New Transactions.TransactionScope()
            Dim cMst As New ClassMaster
            With cMst
                ' The status returned for the uplift master ID becomes the status argument of the
                ' ExecuteCshModule call below.
                iStatus = .GetUpliftCshMstHstRecordForCshAccruedValuationMethod(v_sUpliftCshID)
            End With

            ' Here v_sUpliftCshID goes in the master-ID position, whereas NewPlacement passes an
            ' empty string there. v_dIntReceive is forwarded in the interest position, next to
            ' fixed 0 and False values.
            ExecuteCshModule(
            False,
            v_sUpliftCshID,
            v_sTrnCode,
            v_sFundCode,
            v_sStockCode,
            v_dtTradeDate,
            v_dtValueDate,
            v_dtPayDate,
            v_dtMaturityDate,
            v_dtAccDate,
            v_sCPCode,
            v_sSettCurrency,
            v_dExchangeRateSF,
            v_dbRate,
            v_dFaceValue,
            v_dCostSC,
            v_dCostFC,
            v_dGrossProceed,
            v_dNetProceed,
            v_sCustodianCode,
            v_dtDealerKeyInDate,
            v_sKeyInBy,
            v_sParcelID,
            v_sSourceBankAccNo,
            v_dMstCostFC,
            v_sRemarks,
            False,
            v_dIntReceive,
            0,
            False,
            False,
            iStatus,
            sErrMesg)

            ' Interest included in the capital placemet transaction.

            scope.Complete()

        End Using

    End Sub

    'update transaction
    Private Function UpdPosTrnDetails(ByVal v_sMstID As String,
                                      ByVal v_dbRate As Double,
                                      ByVal v_dtMaturityDate As Date,
                                      ByRef r_sErrMesg As String) As Boolean
        ' Fetches transaction rows whose event ID equals the given master ID. Only the first row
        ' gets the new rate, maturity date and audit fields. When no row is found it returns False
        ' with a message. It needs a WCF call context, because KeyInBy reads
        ' ServiceSecurityContext.Current.
        Dim adpTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim dtTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

        adpTran.Connection = GetConnection()
        dtTran = adpTran.GetDataByEventID(v_sMstID)
        If dtTran.Rows.Count = 0 Then
            r_sErrMesg = "Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator"
            Return False
        Else
            ' Only row 0 is changed, even if the query returns several rows.
            dtTran(0).TranYTM = v_dbRate
            dtTran(0).MaturityDate = v_dtMaturityDate 'record pocket #7257 & #7255
            dtTran(0).KeyInDate = G_dtSysNow()
            dtTran(0).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            ' Writes back only the rows modified above, through the adapter's own connection from
            ' GetConnection.
            adpTran.Update(dtTran)
            Return True
        End If
    End Function

    'update transaction for quick cash adjustment
    Private Function UpdPosTrnDetailsForExecuteQuickCashAdjustment(ByVal v_sMstID As String,
                                                                    ByVal v_dbRate As Double,
                                                                    ByVal v_dtMaturityDate As Date,
                                                                    ByVal v_sStockCode As String,
                                                                    ByVal v_sCPCode As String,
                                                                    ByRef r_sErrMesg As String) As Boolean
        ' Same flow as UpdPosTrnDetails, except that the first row also gets the new counterparty
        ' code and stock code.
        Dim adpTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim dtTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

        adpTran.Connection = GetConnection()
        dtTran = adpTran.GetDataByEventID(v_sMstID)
        If dtTran.Rows.Count = 0 Then
            r_sErrMesg = "Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator"
            Return False
        Else
            dtTran(0).qCPCode = v_sCPCode
            dtTran(0).qStockCode = v_sStockCode
            dtTran(0).TranYTM = v_dbRate
            dtTran(0).MaturityDate = v_dtMaturityDate 'record pocket #7257 & #7255
            dtTran(0).KeyInDate = G_dtSysNow()
            dtTran(0).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            adpTran.Update(dtTran)
            Return True
        End If
    End Function

    'update mst and hst
    Private Function UpdCurrentMst(ByVal v_sMstID As String,
                                     ByVal v_dbRate As Double,
                                     ByVal v_dtMaturityDate As Date,
                                     ByRef r_sErrMesg As String) As Boolean
        ' Every master/history row returned for the fixed date, the master ID and the value 1 gets
        ' the new rate and maturity date, Status "E" and fresh audit fields. All rows are saved in
        ' one Update. When no row is found it returns False, and the message says the master was
        ' not marked as expired.
        Dim adpMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dtMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        adpMstHst.Connection = GetConnection()
        Dim dtBizDate As Date

        ' This fixed date is passed as the history-date argument of the lookup below, not as a
        ' business date taken from the system.
        dtBizDate = ConvertStrToDate("1-Jan-3000")
        dtMstHst = adpMstHst.GetDataByHistoryDateNMasterID(dtBizDate, v_sMstID, 1)
        If dtMstHst.Rows.Count = 0 Then
            r_sErrMesg = "Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator"
            Return False
        Else
            ' The loop and the single Update below apply the same values to every matching row, so
            ' duplicates all end up identical.
            For curMstHst As Integer = 0 To dtMstHst.Rows.Count - 1

                dtMstHst(curMstHst).PurchaseYTM = v_dbRate
                dtMstHst(curMstHst).MaturityDate = v_dtMaturityDate
                dtMstHst(curMstHst).Status = "E"
                dtMstHst(curMstHst).KeyInDate = G_dtSysNow()
                dtMstHst(curMstHst).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            Next
            adpMstHst.Update(dtMstHst)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Selects rows with master flag 0 instead of the date-based lookup. It updates rate, maturity
    ''' date and audit fields but leaves Status unchanged. An empty result returns False.
    ''' </summary>
    Private Function UpdMstHstDetails(ByVal v_sMstID As String,
                                       ByVal v_dbRate As Double,
                                       ByVal v_dtMaturityDate As Date,
                                       ByRef r_sErrMesg As String) As Boolean
        Dim adpMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dtMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        adpMstHst.Connection = GetConnection()
        Dim dtBizDate As Date
        dtBizDate = ConvertStrToDate("1-Jan-3000")
        dtMstHst = adpMstHst.GetDataByMasterFlagNMasterID(0, v_sMstID)
        If dtMstHst.Rows.Count = 0 Then
            r_sErrMesg = "Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator"
            Return False
        Else
            For curMstHst As Integer = 0 To dtMstHst.Rows.Count - 1

                dtMstHst(curMstHst).PurchaseYTM = v_dbRate
                dtMstHst(curMstHst).MaturityDate = v_dtMaturityDate
                dtMstHst(curMstHst).KeyInDate = G_dtSysNow()
                dtMstHst(curMstHst).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            Next
            adpMstHst.Update(dtMstHst)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Targets rows with master flag 1 and also rewrites the stock code. Otherwise it matches
    ''' UpdMstHstDetails, returning False with a message when nothing is found.
    ''' </summary>
    Private Function UpdMstDetailsFroQuickCashAdjustment(ByVal v_sMstID As String,
                                                          ByVal v_dbRate As Double,
                                                          ByVal v_dtMaturityDate As Date,
                                                          ByVal v_sStockCode As String,
                                                          ByRef r_sErrMesg As String) As Boolean
        Dim adpMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dtMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        adpMstHst.Connection = GetConnection()
        Dim dtBizDate As Date
        dtBizDate = ConvertStrToDate("1-Jan-3000")
        dtMstHst = adpMstHst.GetDataByMasterFlagNMasterID(1, v_sMstID)
        If dtMstHst.Rows.Count = 0 Then
            r_sErrMesg = "Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator"
            Return False
        Else
            For curMstHst As Integer = 0 To dtMstHst.Rows.Count - 1
                dtMstHst(curMstHst).qStockCode = v_sStockCode
                dtMstHst(curMstHst).PurchaseYTM = v_dbRate
                dtMstHst(curMstHst).MaturityDate = v_dtMaturityDate
                dtMstHst(curMstHst).KeyInDate = G_dtSysNow()
                dtMstHst(curMstHst).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name

            Next
            adpMstHst.Update(dtMstHst)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies valuation figures from the transaction row into every master/history row, marks each
    ''' row "E" and saves them through CshMst. Several fields are assigned twice, and the later
    ''' assignment is the one that persists. Unlike the Upd* helpers, an empty table throws instead
    ''' of returning False, which rolls back any enclosing scope.
    ''' </summary>
    Private Function CshUpdMstExp(ByVal v_sMstID As String,
                                    ByVal v_dMaturityDate As Date,
                                    ByVal v_dbInterestReceived As Double,
                                    ByVal v_dbRate As Double,
                                    ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow,
                                    ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As Boolean

        If r_DTMstHst.Rows.Count = 0 Then
            Throw New Exception("Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator")
        Else
            For curMstHst As Integer = 0 To r_DTMstHst.Rows.Count - 1
                ' These first values are temporary: BookValue, BookValue1Int and AccruedInterest
                ' are overwritten further down, and UnrealisedGainsExchg two lines later.
                r_DTMstHst(curMstHst).BookValue = r_DRTran.SCNetProceed
                r_DTMstHst(curMstHst).BookValue1Int = r_DRTran.SCNetProceed
                r_DTMstHst(curMstHst).AccruedInterest = v_dbInterestReceived
                r_DTMstHst(curMstHst).UnrealisedGainsExchg = 0
                r_DTMstHst(curMstHst).MarketValueSC = r_DRTran.SCNetProceed
                ' MarketValueFC takes BookValue as it stands at this point, which is SCNetProceed.
                ' It does not take the rounded value computed further down. For example, with
                ' SCNetProceed 10000 it stays 10000.
                r_DTMstHst(curMstHst).MarketValueFC = r_DTMstHst(curMstHst).BookValue

                r_DTMstHst(curMstHst).UnrealisedGainsExchg = r_DRTran.TranFXGnL

                r_DTMstHst(curMstHst).MaturityDate = v_dMaturityDate
                r_DTMstHst(curMstHst).Status = "E" ' Set Status to be E to follow other UNIT transaction.

                r_DTMstHst(curMstHst).UnrealisedGainsStock = 0
                r_DTMstHst(curMstHst).AccruedInterest = 0
                r_DTMstHst(curMstHst).AccruedInterestSC = 0
                r_DTMstHst(curMstHst).AccIntFx = 0
                r_DTMstHst(curMstHst).AmortAccreation = 0
                r_DTMstHst(curMstHst).AmortAccreationSC = 0
                r_DTMstHst(curMstHst).AmortAccreFX = 0
                r_DTMstHst(curMstHst).Diminution = 0
                r_DTMstHst(curMstHst).ECLTest = 0
                r_DTMstHst(curMstHst).WTHTax = 0

                r_DTMstHst(curMstHst).PurchaseYTM = v_dbRate
                ' Converts the settlement amount back through the transaction's exchange rate,
                ' rounding halves away from zero. For example, SCNetProceed 10000 and ExchgRateSF
                ' 4 give 2500, and 10000 with 3 gives 3333.33.
                r_DTMstHst(curMstHst).BookValue = System.Math.Round(CDbl(r_DRTran.SCNetProceed) / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                r_DTMstHst(curMstHst).BookValue1Int = r_DTMstHst(curMstHst).BookValue
                ' The result is made positive after rounding. For example, TranIncome -123.456
                ' with rate 4 gives -30.864, which rounds to -30.86 and is stored as 30.86.
                r_DTMstHst(curMstHst).AccruedInterest = System.Math.Abs(System.Math.Round(CDbl(r_DRTran.TranIncome) / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                r_DTMstHst(curMstHst).KeyInDate = G_dtSysNow()
                r_DTMstHst(curMstHst).KeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            Next
        End If

        ' Persists the edited table through CshMst. The in-memory rows were changed through the
        ' ByRef table the caller passed in.
        CshMst.UpdateCurrentMaster(r_DTMstHst)
        CshUpdMstExp = True
    End Function

    ''' <summary>
    ''' The row table is used only to check that something exists. The delete itself goes by master
    ''' ID through CshMst, and an empty table throws before any delete runs.
    ''' </summary>
    Private Function DeleteCshCurrentMst(ByVal v_sMstID As String,
                                           ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As Boolean
        If r_DTMstHst.Rows.Count = 0 Then
            Throw New Exception("Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator")
        End If

        CshMst.DeleteCshCurrentMasterRecord(v_sMstID)
        Return True
    End Function

    Private Function NewPlacement(ByVal v_sStockCodeTransfer As System.String,
                                    ByVal v_dbRate As System.Double,
                                    ByVal v_dbUnitFaceValue As System.Double,
                                    ByVal v_dtTradeDate As System.DateTime,
                                    ByVal v_dtMaturityDate As System.DateTime,
                                    ByVal v_sCPCode As System.String,
                                    ByVal v_sCshType As System.String,
                                    ByVal VarsFundCodeTransfer As System.String,
                                    ByVal v_sSourceBankAccNoTransfer As System.String,
                                    ByVal v_dCostSC As System.Double,
                                    ByVal v_dCostFC As System.Double,
                                    ByVal v_dGrossProceed As System.Double,
                                    ByVal v_dMstCostFC As System.Double,
                                    ByVal v_dtKeyInDate As System.DateTime,
                                    ByVal v_sKeyInBy As System.String) As Boolean


        ' Builds a placement for the receiving fund. It derives the transaction code, fund
        ' description, stock currency, business date from the stock's cycle, and the fund-to-stock
        ' exchange rate. It then calls ExecuteCshModule with an empty master ID and status 1.
        Dim sCshTrnCode As String = ""
        Dim sFunDesc As String = ""
        Dim sStockCurrency As String = ""
        Dim dtBizDate As Date
        Dim dTranExchRateSF As Double = 0
        Dim sErrMesg As String = ""

        '***********Get Transaction Code Start******************
        If v_sCshType = "RW" Then
            ' Only the exact code "RW" maps to "RP". Every other value, such as "FW", falls to
            ' "FP".
            sCshTrnCode = "RP"
        Else
            sCshTrnCode = "FP"
        End If
        '***********Get Transaction code End********************

        ' Get the fund details
        sFunDesc = GetDesc("qFundCode", "aaDORDAVIOFundSdf", "qCPCode", VarsFundCodeTransfer, "")

        'Get Sett Ccy from stock
        sStockCurrency = GetStockCurrency(v_sStockCodeTransfer)
        ' The stock cycle comes back from the lookup as text. CInt throws when that text is empty
        ' or not numeric, which aborts the enclosing transaction.
        Dim iCycle As System.Int32 = CInt(GetDesc("StockCycle", "aaDORDAVIOSecuritySdf", "qStockCode", v_sStockCodeTransfer, ""))

        ' Set Transaction Business Date
        dtBizDate = GetBoBizDate(iCycle, 0)

        ' Rate from fund currency to stock currency on the business date, using the fund's FX
        ' source. Any message written to sErrMesg is turned into an exception just below, so a
        ' missing rate stops the whole uplift.
        dTranExchRateSF = GetExchgRate(dtBizDate, GetFundCurrency(VarsFundCodeTransfer),
                                       sStockCurrency, 1, "F", 3,
                                       VarsMesg, sErrMesg, GetFundFxSource(VarsFundCodeTransfer))

        If Trim(sErrMesg) <> "" Then
            Throw New Exception(sErrMesg)
        End If

        ' The trade date fills the trade, value and pay dates, and the cycle business date is used
        ' as the accounting date. The gross proceed is passed twice, in the gross and the net
        ' positions. The fund description sits where UpliftMM passes the custodian code.
        ExecuteCshModule(
                     False,
                     "",
                     sCshTrnCode,
                     VarsFundCodeTransfer,
                     v_sStockCodeTransfer,
                     v_dtTradeDate,
                     v_dtTradeDate,
                     v_dtTradeDate,
                     v_dtMaturityDate,
                     dtBizDate,
                     v_sCPCode,
                     sStockCurrency,
                     dTranExchRateSF,
                     v_dbRate,
                     v_dbUnitFaceValue,
                     v_dCostSC,
                     v_dCostFC,
                     v_dGrossProceed,
                     v_dGrossProceed,
                     sFunDesc,
                     v_dtKeyInDate,
                     v_sKeyInBy,
                     "...", 'General standard pocket #7096
                     v_sSourceBankAccNoTransfer,
                     v_dMstCostFC,
                     "REPO/FD OWNERSHIP TRANSFER",
                     False,
                     0,
                     0,
                     False,
                     False,
                     1,
                     "")

        ' Reaching this line means nothing threw, so the function never returns False.
        Return True
    End Function

    ''' <summary>
    ''' Writes a two-row manual journal that shares one JV number, each row with its own GL key. The
    ''' rows are pre-approved with status "A" and inserted in a single Update. v_dbIntRec sets both
    ''' amounts, the first as given and the second as its negative absolute value rounded to two
    ''' places.
    ''' </summary>
    Private Function UploadJournal(ByVal v_dbPrinciple As System.Double,
                                   ByVal v_sFundCodeTransfer As System.String,
                                   ByVal v_dtAccDateTransfer As System.DateTime,
                                   ByVal v_dbIntRec As System.Double,
                                   ByVal v_dtKeyInDate As System.DateTime,
                                   ByVal v_sKeyInBy As System.String) As Boolean

        Dim iStatus As Integer = 1
        Dim sErrMesg As String = ""
        Dim sNextJVID As String = ""
        Dim dtManualJournTran As New DsProGenBo.BoDORDAVIOManualJournalTrnDataTable
        Dim drManualJournTran As DsProGenBo.BoDORDAVIOManualJournalTrnRow
        Dim adpJournal As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        drManualJournTran = dtManualJournTran.NewBoDORDAVIOManualJournalTrnRow

        adpJournal.Connection = GetConnection()


        Dim cAcc As New ClassAccounting

        With drManualJournTran
            ' A separate "MAN" run number is drawn for each row, while the "JV" number is drawn
            ' once and reused so both rows form one journal.
            .GLKey = RiskkRunNo(MdlGlobalVariable.g_CompanyID, "MAN")
            sNextJVID = RiskkRunNo(MdlGlobalVariable.g_CompanyID, "JV")
            .JournalID = sNextJVID
            ' The GL code is the fund code placed between fixed segments. The second row differs
            ' only in its account suffix.
            .GLCode = "0-" & v_sFundCodeTransfer & "-MYR-102101"
            .qFundCode = v_sFundCodeTransfer
            .qCurrencyCode = "MYR"
            .AccDate = v_dtAccDateTransfer
            .Description = "Transfer ownership of RP/FD"
            ' The amount is the interest converted to Decimal unchanged, with no rounding. For
            ' example, 1250.50 stays 1250.50.
            .Amount = CDec(v_dbIntRec)
            .TrialBalanceRef = ""
            .UnitPricingFlag = CommonFunctionOption.No
            .ApprovalStatus = "A"
            .AppDtTime = G_dtSysNow()
            .AppOrRejBy = "N/A"
            .AutoPostFlag = 0
            ' MJWeKnowUDont receives the row as filled so far. KeyInDate and KeyInBy are set after
            ' this call, so they are not on the row when it runs.
            .BCC = cAcc.MJWeKnowUDont(drManualJournTran)
            .KeyInDate = v_dtKeyInDate
            .KeyInBy = v_sKeyInBy
        End With
        dtManualJournTran.Rows.Add(drManualJournTran)

        ' A fresh row is needed, because the first one is already added to the table.
        drManualJournTran = dtManualJournTran.NewBoDORDAVIOManualJournalTrnRow
        With drManualJournTran
            .GLKey = RiskkRunNo(MdlGlobalVariable.g_CompanyID, "MAN")
            .JournalID = sNextJVID
            .GLCode = "0-" & v_sFundCodeTransfer & "-MYR-632101"
            .qFundCode = v_sFundCodeTransfer
            .qCurrencyCode = "MYR"
            .Description = "Transfer ownership of RP/FD"
            ' For example, 1250.50 becomes -1250.50 and balances the first row. 1250.505 becomes
            ' -1250.51, because halves round away from zero.
            .Amount = Math.Round(Math.Abs(CDec(v_dbIntRec)) * Decimal.MinusOne, 2, MidpointRounding.AwayFromZero)
            .TrialBalanceRef = ""
            .UnitPricingFlag = CommonFunctionOption.No
            .ApprovalStatus = "A"
            .AppDtTime = G_dtSysNow()
            .AppOrRejBy = "N/A"
            .AutoPostFlag = 0
            .AccDate = v_dtAccDateTransfer
            .BCC = cAcc.MJWeKnowUDont(drManualJournTran)
            .KeyInDate = v_dtKeyInDate
            .KeyInBy = v_sKeyInBy
        End With
        dtManualJournTran.Rows.Add(drManualJournTran)
        ' Both journal rows are inserted in one call on the adapter's connection.
        adpJournal.Update(dtManualJournTran)


        UploadJournal = True
    End Function

    ''' <summary>
    ''' this function use to send CreateNewTransToUpdateMaturityDateForUpliftmentReversal and TranReversal to perform reverse for 
    ''' FW/RW
    ''' </summary>
    ''' <param name="v_sqMasterID"></param>
    ''' <remarks></remarks>
    Public Sub ReverseUpliftmentProcess(ByVal v_sqMasterID As String)
        ' Finds the first not-yet-reversed RW or FW event for the master through GetDesc. The
        ' reversal runs only when that event ID matches exactly one transaction row.
        Dim sEventID As String = ""
        sEventID = GetDesc("qEventTrxID", "BoDORDAVIOPositionTrn", "qMasterID", v_sqMasterID, "AND qTrnCode in ('RW','FW') AND ReversalFlag = 0")

        Dim adpTran As DsProCshBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        adpTran = New DsProCshBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim dtTran As DsProCshBo.BoDORDAVIOPositionTrnDataTable
        dtTran = New DsProCshBo.BoDORDAVIOPositionTrnDataTable
        adpTran.Connection = GetConnection()
        dtTran = adpTran.GetDataByqEventTrxID(sEventID)
        ' Zero or several matching rows make the whole method do nothing, silently and without an
        ' error.
        If dtTran.Rows.Count = 1 Then
            ' Reversal, adjustment and roll share one scope, so a failure in any of them undoes
            ' the other two.
            Using scope As System.Transactions.TransactionScope = New Global.System.Transactions.TransactionScope()
                Dim cTran As New ClassReverse
                'Reverse TrnCreation 
                cTran.TranReverse(sEventID, dtTran(0).MaturityDate, dtTran(0).MaturityDate)
                'Create new transaction(Slide) to update MaturityDate
                CreateNewTrnToUpdateMaturityDateForUpliftmentReversal(v_sqMasterID, dtTran(0).qFundCode, dtTran(0).qStockCode, dtTran(0).MaturityDate)
                'This Module will reversing
                Dim classCshRoll As New ClassRollCash
                ' The roll reuses the maturity date of the reversed RW/FW row, the same date
                ' passed to the two calls above.
                classCshRoll.RollCSHNew(v_sqMasterID, dtTran(0).qFundCode, dtTran(0).qStockCode, dtTran(0).MaturityDate, "")
                scope.Complete()
            End Using

        End If


    End Sub

    ''' <summary>
    ''' To create new transaction(Slide) to update Transaction Maturity Date for Upliftment From MM/FD Reversal
    ''' </summary>
    ''' <param name="v_sqMasterID"></param>
    ''' <param name="v_sStockCode"></param>
    ''' <param name="v_sUpliftAccDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateNewTrnToUpdateMaturityDateForUpliftmentReversal(ByVal v_sqMasterID As String,
                                                                          ByVal v_sFundCode As String,
                                                                          ByVal v_sStockCode As String,
                                                                          ByVal v_sUpliftAccDate As Date)

        ' Loads the original placement by event ID equal to the master ID. It books a zero-amount
        ' adjustment through ExecuteCshModule that carries the original trade date, maturity date,
        ' counterparty, currency, rate, custodian, settle group and bank account. The uplift date
        ' is used as the accounting date.
        Dim dtTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim adpTran As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim sTrnCode As String = ""
        adpTran.Connection = GetConnection()
        dtTran = adpTran.GetDataByEventID(v_sqMasterID)

        ' The adjustment code depends on the first row: "RP" gives "RX", and any other code, for
        ' example "FP", gives "FX".
        sTrnCode = If(dtTran(0).qTrnCode = "RP", "RX", "FX")

        ' All five amount positions and the master cost are 0, so only the rate, dates and flags
        ' are carried into the new transaction. The rollover flag and the accrued-valuation status
        ' come from the original row.
        If dtTran.Rows.Count > 0 Then
            'create new placement (adjustment) to update maturity date
            ExecuteCshModule(
                        False,
                        v_sqMasterID,
                        sTrnCode,
                        v_sFundCode,
                        v_sStockCode,
                        dtTran(0).TradeDate,
                        dtTran(0).TradeDate,
                        dtTran(0).TradeDate,
                        dtTran(0).MaturityDate,
                        v_sUpliftAccDate,
                        dtTran(0).qCPCode,
                        dtTran(0).SettCurrency,
                        dtTran(0).ExchgRateSF,
                        dtTran(0).TranYTM,
                        0,
                        0,
                        0,
                        0,
                        0,
                        dtTran(0).CustodianCode,
                        G_dtSysNow(),
                        ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name,
                        dtTran(0).SettleGroup,
                        dtTran(0).qBankAccNo,
                        0,
                        "Adjustment On Rate & Maturity Date",
                        True, 0, dtTran(0).CshRollOverFlag,
                        False,
                        True,
                        dtTran(0).CshTrnAccruedValuation,
                        "")
        End If

    End Function


    ''' <summary>
    ''' Iterates the caller's table and calls RecreateCashEvent once per row, with values read from
    ''' fixed column names. The method returns True when the loop ends, including for an empty
    ''' table. It opens no transaction scope itself. Every column named below must exist and hold a
    ''' value convertible to its variable, or the assignment throws.
    ''' </summary>
    Public Function SaveCashTransfer(ByVal v_DT As System.Data.DataTable) As Boolean

        Dim sMasterId As String
        Dim sCshTrnCode As String
        Dim sFundCode As String
        Dim sStockCode As String
        Dim sCPCode As String
        Dim dMastYTM As Double
        Dim sBankAccNo As String
        Dim sSrceStockSettledGroup As String
        Dim dUnitFaceValue As Double
        Dim sDealerRemark As String
        Dim sKeyInBy As String
        Dim dtKeyInDate As Date
        Dim dIntTran As Double
        Dim iStatus As Integer = 1
        Dim sErrMesg As String = ""
        Dim sParcelID As String = ""
        Dim bIsBackDatedPlace As Boolean
        Dim bIsBackDatedMature As Boolean
        Dim dtPurchaseDate, dtMaturityDate As Date
        Dim bIsLogged As Boolean = False

        Dim eCustPay As New ClassTransaction

        For Each DR As DataRow In v_DT.Rows
            sCshTrnCode = DR.Item("qTrnCode")
            sFundCode = DR.Item("qFundCode")
            sStockCode = DR.Item("qStockCode")
            dUnitFaceValue = DR.Item("UnitFaceValue")
            sDealerRemark = DR.Item("Remarks")
            ' The user name and timestamp are taken again for each row, from the WCF security
            ' context and G_dtSysNow.
            sKeyInBy = ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name
            dtKeyInDate = G_dtSysNow()
            dIntTran = DR.Item("AccruedInterest")
            ' The counterparty code comes from the security table linked through qCshLink, not
            ' from the input row. The receiving fund's counterparty code is looked up separately
            ' below.
            sCPCode = RiskkUtility.GetDesc("qCPCode", "aaCshSecurityPdf", "qCshLink", sStockCode, "")
            sSrceStockSettledGroup = ValmeLor.ClassCommonLib.GetParam(sStockCode, "*", 2)
            Dim sTransferFundCPCode As String = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", sFundCode, "")
            eCustPay.GetPaymentEnt(sFundCode, sSrceStockSettledGroup)
            sMasterId = DR.Item("qMasterID")
            sBankAccNo = DR.Item("qBankAccNo")
            ' The rate arrives as a percentage and is stored as a fraction. For example, 3.75
            ' becomes 0.0375.
            dMastYTM = CDbl(DR.Item("TranYTM") / 100)
            dtPurchaseDate = DR.Item("PurchaseDate")
            dtMaturityDate = DR.Item("MaturityDate")
            bIsBackDatedPlace = DR.Item("IsBackDatedPlace")
            bIsBackDatedMature = DR.Item("IsBackDatedMature")

            ' dtPurchaseDate and dtMaturityDate are each passed twice: once as the event dates and
            ' once next to their back-dated flags. sParcelID, bIsLogged and iStatus are declared
            ' outside the loop, so every row uses the same variables.
            RecreateCashEvent(sCshTrnCode, sFundCode, sStockCode, _
                                dtPurchaseDate, dtMaturityDate, _
                                sCPCode, sSrceStockSettledGroup, dMastYTM, _
                                dUnitFaceValue, _
                                sTransferFundCPCode, _
                                sBankAccNo, sDealerRemark, sKeyInBy, dtKeyInDate, sMasterId, bIsBackDatedPlace, dtPurchaseDate, bIsBackDatedMature, dtMaturityDate, bIsLogged, dIntTran, sParcelID, iStatus)

        Next
        Return True
    End Function

End Class
End Namespace
