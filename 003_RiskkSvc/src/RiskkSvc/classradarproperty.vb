' Records a property parcel's rental terms and, for purchase or sale codes, posts a matching
' property position transaction, all within one transaction scope. PropEVT updates the parcel row
' and then calls ExecutePropTran, whose nested scope joins the outer one, so the parcel update and
' the posted trade commit or roll back together. ExecutePropTran gets a blank transaction row from
' ClassTransaction, has PropAssignTrnValue fill it, and then adds and commits it. The caller sees
' failures only as a False result, with the exception message in the ByRef error argument.
Imports System.ServiceModel
Imports System.Transactions

Namespace RiskkSvc
Public Class ClassRadarProperty
    ''' <summary>
    ''' Returns True only when every step succeeds; on any exception it returns False and puts the
    ''' exception message in v_sErrMsg.
    ''' </summary>
    Public Shared Function PropEVT(ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qParcelCode As String, _
                                   ByVal v_qTrnCode As String, ByVal v_AccDate As Date, ByVal v_RentedFlag As Boolean, _
                                   ByVal v_RentPerSF As Double, ByVal v_GrossRent As Double, ByVal v_StartDate As Date, _
                                   ByVal v_RentPeriod As Double, ByVal v_RentFreePeriod As Double, ByVal v_RentDeposit As Double, _
                                   ByVal v_RentDepositType As String, ByVal v_OtherDeposit As Double, ByVal v_TenantCode As String, _
                                   ByRef v_sErrMsg As String, ByVal v_TradeDate As Date, ByVal v_CPCode As String, _
                                   ByVal v_ExchangeRate As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, _
                                   ByVal v_StampDuty As Double, ByVal v_SettlementDate As Date, ByVal v_TranPrice As Double, _
                                   ByVal v_Remarks As String, ByVal v_VAT As Double) As Boolean

        Dim bReturn As Boolean = False
        Dim txnscope As TransactionScope
        Dim dtBizDate As Date

        ' The five-minute timeout covers both the parcel update and the nested trade posting,
        ' because the inner scope enlists in this one.
        txnscope = New TransactionScope(TransactionScopeOption.Required, New System.TimeSpan(0, 5, 0))

        Using (txnscope)
            Try
                ' This business date becomes the parcel's LastBillingDate below.
                dtBizDate = RiskkUtility.GetBoBizDate(0, 0)
                Dim dtPDF As New dsProProFo.aaProParcelPdfDataTable
                Dim taPDF As New dsProProFoTableAdapters.aaProParcelPdfTableAdapter

                taPDF.Connection = RiskkCommon.GetConnection
                dtPDF = taPDF.GetDataByStockCode_ParcelCode(v_qStockCode, v_qParcelCode)

                ' Only the first matching row is changed; if no parcel matches, nothing is
                ' modified and the Update call below writes nothing.
                If dtPDF.Rows.Count > 0 Then
                    dtPDF(0).RentedFlag = v_RentedFlag
                    dtPDF(0).RentPerSF = v_RentPerSF
                    dtPDF(0).GrossRent = v_GrossRent
                    dtPDF(0).AgreementStartDate = v_StartDate
                    dtPDF(0).RentFreePeriod = v_RentFreePeriod
                    dtPDF(0).RentDeposit = v_RentDeposit
                    dtPDF(0).RentDepositType = v_RentDepositType
                    dtPDF(0).OtherDeposit = v_OtherDeposit
                    dtPDF(0).qCPCode = v_TenantCode
                    dtPDF(0).LastBillingDate = dtBizDate
                    ' A new agreement resets the payment history: no payments made or failed, and
                    ' the months outstanding start at the full rent period.
                    dtPDF(0).LastPaymentDate = g_dtDefaultDate
                    dtPDF(0).NumberOfPaymentMake = 0
                    dtPDF(0).NumberOfPaymentFailed = 0
                    dtPDF(0).NumberOfMonthOutstanding = v_RentPeriod
                    dtPDF(0).KeyInDate = RiskkUtility.G_dtSysNow()
                    ' Stamps the row with the identity of the calling service user, so a service
                    ' security context must be present, otherwise the exception path returns
                    ' False.
                    dtPDF(0).KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                End If
                taPDF.Update(dtPDF)

                '30 Jan 2019
                If v_qTrnCode <> "PR" Then
                    ' "PR" is skipped here, and ExecutePropTran ignores every code except PR, PB
                    ' and PS, so in practice only PB and PS post a trade from this path.
                    ExecutePropTran(v_qStockCode, v_qFundCode, v_TradeDate, v_qTrnCode, v_CPCode, _
                                    v_ExchangeRate, 1, v_BrokerageFee, v_ClearingFee, v_StampDuty, _
                                    v_SettlementDate, v_TranPrice, v_Remarks, RiskkUtility.G_dtSysNow(), _
                                    ServiceSecurityContext.Current.PrimaryIdentity.Name, v_AccDate, v_VAT)
                End If

                ' Complete only marks the scope; the actual commit of both the parcel and the
                ' trade happens when the Using block disposes it.
                txnscope.Complete()
                bReturn = True
            Catch ex As Exception
                ' Disposing without Complete rolls back the parcel update and any trade already
                ' posted inside the scope.
                txnscope.Dispose()
                Dim s As String = ex.Message
                v_sErrMsg = s
            End Try
        End Using

        Return bReturn
    End Function

    Private Shared Sub ExecutePropTran(ByVal v_sStockCode As String, ByVal v_sFundCode As String, _
      ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sCounterPartyCode As String, _
      ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, _
      ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double, _
      ByVal v_dSCStampDuty As Double, ByVal v_dtSettlementDate As Date, ByVal v_dTranPrice As Double, _
      ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, _
      ByVal v_dtAccDate As Date, ByVal v_dVAT As Double)

        Dim ts As New TimeSpan(0, 0, 50)
        Dim txnOption As New System.Transactions.TransactionOptions
        txnOption.IsolationLevel = System.Transactions.IsolationLevel.Serializable

        Dim dtTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable
        dtTran = New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        ' Any other transaction code leaves this method without writing anything.
        If v_sTrnCode = "PR" Or v_sTrnCode = "PB" Or v_sTrnCode = "PS" Then
            ' The default constructor uses Required, so this scope joins PropEVT's ambient
            ' transaction, and its Complete does not commit by itself.
            Using txnscope As New System.Transactions.TransactionScope
                Dim drTran As DsProGenBo.BoDORDAVIOPositionTrnRow
                Dim clsTransaction As Global.RiskkSvc.ClassTransaction
                clsTransaction = New Global.RiskkSvc.ClassTransaction
                ' The row comes from InitTranDR on dtTran; PropAssignTrnValue then overwrites the
                ' property-specific fields before AddTran and CommitTran persist it.
                drTran = clsTransaction.InitTranDR(dtTran)

                '-------------------------------------------------------------------------------
                ' Prepare Transaction
                '-------------------------------------------------------------------------------
                PropAssignTrnValue(v_sStockCode, v_sFundCode, v_dtTradeDate, v_sTrnCode, _
                   v_sCounterPartyCode, _
                   v_dTrnExchangeRate, v_dTrnUnitFaceValue, _
                   v_dSCBrokerageFee, v_dSCClearingFee, _
                   v_dSCStampDuty, v_dtSettlementDate, v_dTranPrice, v_sRemarks, _
                   v_dtDealerKeyInDate, v_sDealerKeyInBy, v_dtAccDate, v_dVAT, drTran)

                '-------------------------------------------------------------------------------
                ' Add Transaction
                '-------------------------------------------------------------------------------
                clsTransaction.AddTran(dtTran, drTran, True, "", "")

                '-------------------------------------------------------------------------------
                ' Commit Transaction
                '-------------------------------------------------------------------------------
                clsTransaction.CommitTran(dtTran)

                txnscope.Complete()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Fills the transaction row with fixed property settings (product "PRO", asset account "710",
    ''' currency "MYR", unit face value 1) and derives the cost, proceeds and expense totals from
    ''' the price, the exchange rate and the fees.
    ''' </summary>
    Private Shared Sub PropAssignTrnValue(ByVal v_sStockCode As String, ByVal v_sFundCode As String, _
     ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sCounterPartyCode As String, _
     ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, ByVal v_dSCBrokerageFee As Double, _
     ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_dtSettlementDate As Date, _
     ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, _
     ByVal v_sDealerKeyInBy As String, ByVal v_dtAccDate As Date, ByVal v_dVAT As Double, ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow)

        ' Codes other than these three leave qTrnCode as InitTranDR set it.
        Select Case v_sTrnCode
            Case "PR"
                r_DRTran.qTrnCode = "PR"
            Case "PB"
                r_DRTran.qTrnCode = "PB"
            Case "PS"
                r_DRTran.qTrnCode = "PS"
        End Select

        ' Each call consumes a new number from the company's "PRO" run-number series, so the event
        ' ID is unique per posted trade.
        r_DRTran.qEventTrxID = RiskkUtility.RiskkRunNo(g_CompanyID, "PRO")
        r_DRTran.qProductType = "PRO"
        r_DRTran.Remarks = v_sRemarks
        r_DRTran.qFundCode = v_sFundCode
        r_DRTran.TradeDate = v_dtTradeDate
        r_DRTran.ValueDate = v_dtAccDate
        r_DRTran.PayDate = v_dtSettlementDate
        r_DRTran.AccDate = v_dtAccDate

        r_DRTran.qAssetAccType = "710" 'Property
        r_DRTran.qCPCode = v_sCounterPartyCode

        r_DRTran.TranPrice = v_dTranPrice
        r_DRTran.qStockCode = v_sStockCode
        r_DRTran.SettCurrency = "MYR"
        ' A zero rate is treated as 1 so that CostFC does not collapse to zero; only the local
        ' copy changes.
        If v_dTrnExchangeRate = 0 Then
            v_dTrnExchangeRate = 1
        End If
        r_DRTran.ExchgRateSF = v_dTrnExchangeRate
        ' Fixed at 1 whatever v_dTrnUnitFaceValue holds, so the costs below equal the price
        ' itself.
        r_DRTran.UnitFaceValue = 1

        ' Example: a price of 500000 and a rate of 1.0 give CostSC 500000 and CostFC 500000; with
        ' a rate of 0 the rate is first turned into 1, giving the same result.
        r_DRTran.CostSC = r_DRTran.UnitFaceValue * r_DRTran.TranPrice
        r_DRTran.CostFC = r_DRTran.UnitFaceValue * r_DRTran.TranPrice * r_DRTran.ExchgRateSF

        ' Gross proceed is the cost negated (500000 becomes -500000), and net proceed is left at
        ' 0.
        r_DRTran.SCGrossProceed = r_DRTran.CostSC * -1
        r_DRTran.SCNetProceed = 0
        r_DRTran.BrokerageFee = v_dSCBrokerageFee
        r_DRTran.ClearingFee = v_dSCClearingFee
        r_DRTran.StampDuty = v_dSCStampDuty
        r_DRTran.VAT = v_dVAT
        ' Example: brokerage 1000, clearing 50, stamp duty 200 and VAT 60 give TranExpenses 1310.
        r_DRTran.TranExpenses = r_DRTran.BrokerageFee + r_DRTran.ClearingFee + r_DRTran.StampDuty + r_DRTran.VAT

        '-------------------------------------------------------------------------------
        ' Get Master Information of Stock
        '-------------------------------------------------------------------------------
        '-------------------------------------------------------------
        ' Injected on 29 Jan 2009
        r_DRTran.qMasterID = r_DRTran.qFundCode & "*" & r_DRTran.qStockCode
        r_DRTran.qBankAccNo = "DF"

        r_DRTran.DealerKeyInDate = v_dtDealerKeyInDate
        r_DRTran.DealerKeyInBy = v_sDealerKeyInBy

        ' Purchase date mirrors the trade date; CapProcDate and ProcessDate share a single clock
        ' reading so they stay identical.
        r_DRTran.PurchaseDate = r_DRTran.TradeDate
        r_DRTran.CapProcDate = RiskkUtility.G_dtSysNow
        r_DRTran.ProcessDate = r_DRTran.CapProcDate
        ' Newly posted property trades always start as unsettled.
        r_DRTran.SettFlag = SettlementStatus.Unsettle 'UnSettled
    End Sub
End Class
End Namespace
