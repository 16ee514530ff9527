' Books LNK trades in two layers: a front-office position row saved from order and dealer input,
' and back-office purchase and maturity events that are posted, rolled, revalued and reversed.
' SaveLNKFoTrn upserts the front-office row inside a transaction scope, going through
' InitializeLNKFoTrn, UpdateLNKFoTrn or ChangeLNKFoStatus; the last two also write a status text
' from GetLNKStatusDesc onto the linked instruction row. LNKEvent loops over fund rows. For each
' row it reverses any earlier event with ReverseLNKEvent, posts the purchase through
' ExecuteLNKModule and rolls it with RollLNK. When maturity is already due, it posts and rolls a
' maturity event the same way. ExecuteLNKModule builds one transaction row, CalcLNKTran fills its
' amounts from the holding, and the row is then committed, optionally auto-settled and pushed to
' master. The helper class instances and the sMsg/sErrMsg buffers are fields shared by every call
' on the same instance.
Imports ValmeLor.ClassTransaction
Imports ValmeLor.ClassException
Imports System.Transactions
Imports System.ServiceModel
Imports ValmeLor.ClassMaster
Imports ValmeLor.ClassValuation
Imports ValmeLor.ClassSettlement
Imports ValmeLor.ClassGenRoll
Imports ValmeLor.FendarenCommon
Imports ValmeLor.ClassReverse
Imports ValmeLor.ClassDCIValuation
Imports ValmeLor.ClassGenMaintain
Imports ValmeLor.NotifyClass
Imports ValmeLor.WebLogUtil
Imports ValmeLor.FendarenUtility


Namespace RiskkSvc
''' <summary>
''' Each instance creates its own master, transaction, settlement, reverse and valuation helpers
''' once, and every method below reuses them instead of creating new ones per call.
''' </summary>
Public Class ClassLNK
    ''' <summary>
    ''' sMsg and sErrMsg are passed by reference to GetExchgRate; CalcLNKTran clears both before its
    ''' lookup and throws with sErrMsg if that comes back non-blank.
    ''' </summary>
    Private sMsg As String = ""
    Private sErrMsg As String = ""
    Private ClsMaster As New ClassMaster
    Private ClsTran As New ClassTransaction
    Private ClsSettlement As New ClassSettlement
    Private ClsReverse As New ClassReverse
    Private ClsVal As New ClassValuation


#Region " Live Non Complaint Trade Maintain"
    ''' <summary>
    ''' Upserts the front-office LNK row keyed by v_sTrnID. If exactly one row exists, it is fully
    ''' overwritten unless v_sUploaded is "C", which only changes status, market yield and key-in
    ''' stamps. If no row exists, a defaulted row keyed by trade ID and order ID is filled and
    ''' added. With more than one matching row nothing is changed, yet Update still runs and True is
    ''' returned. Any exception leaves the scope without Complete, so the position and instruction
    ''' changes roll back together and the exception reaches the caller.
    ''' </summary>
    Public Function SaveLNKFoTrn(v_sTrnID As String, v_sOrderID As String, v_sFundCode As String, v_sBaseCurr As String, v_sAltCurr As String, _
                                 v_sStockCode As String, v_dtTradeDate As Date, v_dtValueDate As Date, v_dtExpiryDate As Date, v_dtMaturityDate As Date, v_dtPayDate As Date, v_iTenor As Integer, v_dPrincipalAmt As Double, v_dYield As Double, _
                                 v_dWSYield As Double, v_dSpotRate As Double, v_dStrikeRate As Double, v_dSettleAmount As Double, v_dWSProfit As Double, v_dWSSettleValue As Double, _
                                 v_sRepresentativeID As String, v_sCPCode As String, v_sRemarks As String, v_sUploaded As String, v_dCurrentMktYield As Double, _
                                 v_sBankAccNo As String, v_sInstructionID As String, v_sTreasuryDealer As String, v_sCurrencyPair As String, v_sSettCurr As String, _
                                 v_dPriceMultiple As Double, v_sUnderlyingAsset As String, v_iExcelBasis As Integer, v_sValCode As String, _
                                 v_sDerType As String, v_sTrnCode As String, v_dLNPrice As Double, v_dUnderlyingUnit As Double, v_dExchgRate As Double) As Boolean
        ' The scope spans both the position table update here and the instruction status update
        ' made inside UpdateLNKFoTrn or ChangeLNKFoStatus, so either both are committed or neither
        ' is.
        Using oScope As New Transactions.TransactionScope
            Dim v_sCurCode As String
            SaveLNKFoTrn = False
            Dim DtFoLnkPositionTrn As New DsProDevFo.FoLnkPositionTrnDataTable 'Table have 0 rows
            Dim TaFoLnkPositionTrn As New DsProDevFoTableAdapters.FoLnkPositionTrnTableAdapter With {.Connection = GetConnection()} 'Connection Table Dataset and Database
            Dim DrFoLnkPositionTrn As DsProDevFo.FoLnkPositionTrnRow 'define data row

            v_sCurCode = FendarenUtility.GetGlobalCurrency
            Dim sLNKFundAcc As String = FendarenUtility.GetDesc("qCurrencyCode", "aaDORDAVIOCurrencySdf", "qCountryID", v_sCurCode, "")

            DtFoLnkPositionTrn = TaFoLnkPositionTrn.GetDataByLnkTrnID(v_sTrnID)
            ' A single existing row means the trade was keyed before, so this is an edit or a
            ' status change, never a second insert.
            If DtFoLnkPositionTrn.Rows.Count = 1 Then 'Update and Approve
                ' "C" is the cancel code (GetLNKStatusDesc maps it to "CANCELLED"). Cancelling
                ' keeps every trade field as it was and touches only status, current market yield
                ' and key-in stamps.
                If v_sUploaded <> "C" Then
                    DrFoLnkPositionTrn = DtFoLnkPositionTrn(0)
                    UpdateLNKFoTrn(DrFoLnkPositionTrn, v_sFundCode, v_sBaseCurr, v_sAltCurr, v_sStockCode, v_dtTradeDate, v_dtValueDate, v_dtExpiryDate, v_dtMaturityDate, v_dtPayDate, v_iTenor, _
                                         v_dPrincipalAmt, v_dYield, v_dWSYield, v_dSpotRate, v_dStrikeRate, v_dSettleAmount, v_dWSProfit, v_dWSSettleValue, v_sRepresentativeID, v_sCPCode, _
                                         v_sRemarks, v_sUploaded, v_dCurrentMktYield, v_sBankAccNo, v_sInstructionID, v_sTreasuryDealer, v_sCurrencyPair, v_sSettCurr, v_dPriceMultiple, _
                                         v_sUnderlyingAsset, v_iExcelBasis, v_sValCode, v_sDerType, v_sTrnCode, v_dLNPrice, v_dUnderlyingUnit, v_dExchgRate)
                ElseIf v_sUploaded = "C" Then
                    DrFoLnkPositionTrn = DtFoLnkPositionTrn(0)
                    ChangeLNKFoStatus(DrFoLnkPositionTrn, v_sUploaded, v_dCurrentMktYield)
                End If
            ElseIf DtFoLnkPositionTrn.Rows.Count = 0 Then 'Insert and Pending Approval
                Dim DR_FoLnkPositionTrn As DsProDevFo.FoLnkPositionTrnRow = DtFoLnkPositionTrn.NewFoLnkPositionTrnRow
                ' Defaults go in first so every column has a value before the caller's fields
                ' overwrite them. Columns UpdateLNKFoTrn never sets, such as EmailStatus "PENDING"
                ' and ErrDesc, keep these values, and so do the Order* or Dealer* columns the
                ' upload code does not fill.
                InitializeLNKFoTrn(DR_FoLnkPositionTrn)

                ' Trade and order IDs are written only on insert; the update path never changes
                ' them.
                DR_FoLnkPositionTrn.qLnkTrnID = v_sTrnID
                DR_FoLnkPositionTrn.qLnkOrderID = v_sOrderID
                UpdateLNKFoTrn(DR_FoLnkPositionTrn, v_sFundCode, v_sBaseCurr, v_sAltCurr, v_sStockCode, v_dtTradeDate, v_dtValueDate, v_dtExpiryDate, v_dtMaturityDate, v_dtPayDate, v_iTenor, v_dPrincipalAmt, v_dYield, v_dWSYield, v_dSpotRate, v_dStrikeRate, _
                               v_dSettleAmount, v_dWSProfit, v_dWSSettleValue, v_sRepresentativeID, v_sCPCode, v_sRemarks, _
                               v_sUploaded, v_dCurrentMktYield, v_sBankAccNo, v_sInstructionID, v_sTreasuryDealer, v_sCurrencyPair, v_sSettCurr, v_dPriceMultiple, v_sUnderlyingAsset, v_iExcelBasis, v_sValCode, v_sDerType, v_sTrnCode, v_dLNPrice, v_dUnderlyingUnit, v_dExchgRate)
                DtFoLnkPositionTrn.Rows.Add(DR_FoLnkPositionTrn)
            End If

            ' Writes whichever insert or modification was made above; when the table was left
            ' untouched the call has nothing to save.
            TaFoLnkPositionTrn.Update(DtFoLnkPositionTrn)
            SaveLNKFoTrn = True
            ' Complete is reached only after the update succeeds; an exception before it rolls
            ' back the whole scope.
            oScope.Complete()
        End Using
    End Function

    ''' <summary>
    ''' Copies the caller's values onto the row in place, then fills either the order-side or the
    ''' dealer-side columns depending on the upload code and stamps the key-in user. When an
    ''' instruction ID other than "N/A" is given, the matching status text is written onto that
    ''' instruction. For example, "O" writes "IN_QUEUE", "F" writes "DONE", "ND" writes "NOT_DONE"
    ''' through GetLNKStatusDesc, and an unknown code writes an empty status.
    ''' </summary>
    Private Sub UpdateLNKFoTrn(ByRef r_DR As DsProDevFo.FoLnkPositionTrnRow, v_sFundCode As String, v_sBaseCurr As String, v_sAltCurr As String, v_sStockCode As String, _
                               v_dtTradeDate As Date, v_dtValueDate As Date, v_dtExpiryDate As Date, v_dtMaturityDate As Date, v_dtPayDate As Date, v_iTenor As Integer, v_dPrincipalAmt As Double, v_dYield As Double, _
                               v_dWSYield As Double, v_dSpotRate As Double, v_dStrikeRate As Double, v_dSettleAmount As Double, v_dWSProfit As Double, _
                               v_dWSSettleValue As Double, v_sRepresentativeID As String, v_sCPCode As String, v_sRemarks As String, _
                               v_sUploaded As String, v_dCurrentMktYield As Double, v_sBankAccNo As String, v_sInstructionID As String, v_sTreasuryDealer As String, _
                               v_sCurrencyPair As String, v_sSettCurr As String, v_dPriceMultiple As Double, v_sUnderlyingAsset As String, v_iExcelBasis As Integer, v_sValCode As String, _
                               v_sDerType As String, v_sTrnCode As String, v_dLNPrice As Double, v_dUnderlyingUnit As Double, v_dExchgRate As Double)
        Dim sStatus As String = ""
        With r_DR
            .qInstructionID = v_sInstructionID
            .qFundCode = v_sFundCode
            .qTrnCode = v_sTrnCode
            .qDerType = v_sDerType
            .qCurrencyPair = v_sCurrencyPair
            .BaseCurrency = v_sBaseCurr
            .AltCurrency = v_sAltCurr
            .qStockCode = v_sStockCode
            .TradeDate = v_dtTradeDate
            .ValueDate = v_dtValueDate
            .MaturityDate = v_dtMaturityDate
            .PayDate = v_dtPayDate
            .ExpiryDate = v_dtExpiryDate
            .qBankAccNo = v_sBankAccNo
            .WSProfit = CDec(v_dWSProfit)
            .WSSettleValue = CDec(v_dWSSettleValue)
            .SettleAmount = CDec(v_dSettleAmount)
            .SpotPrice = v_dSpotRate
            .StrikePrice = v_dStrikeRate
            .LNPrice = v_dLNPrice
            .qRepresentativeID = v_sRepresentativeID
            .qCPCode = v_sCPCode
            .Tenor = v_iTenor
            .Remarks = v_sRemarks
            .Uploaded = v_sUploaded
            .CurrentMktYield = v_dCurrentMktYield
            .TreasuryDealer = v_sTreasuryDealer
            .fPriceMultiple = v_dPriceMultiple
            .SettCurrency = v_sSettCurr
            .UnderlyingAsset = v_sUnderlyingAsset
            .ExcelBasis = v_iExcelBasis
            .ValCode = v_sValCode
            .ExchgRateSF = v_dExchgRate

            ' "O" fills only the Order* fields and "F" only the dealer fields, including principal
            ' and AltCurUFV. Any other code takes its status text from GetLNKStatusDesc, and that
            ' text is what gets written to the instruction below.
            Select Case v_sUploaded
                Case "O"
                    .OrderPrincipalAmt = CDec(v_dPrincipalAmt)
                    .OrderYield = v_dYield
                    .OrderWSYield = v_dWSYield
                    .OrderKeyInDate = G_dtSysNow
                    ' The user name comes from the WCF security context of the current call.
                    ' Outside a service operation with a security context,
                    ' ServiceSecurityContext.Current is Nothing and this line throws; the same
                    ' applies to every key-in stamp in this class.
                    .OrderKeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                    sStatus = "IN_QUEUE"
                Case "F"
                    .AltCurUFV = CDec(v_dUnderlyingUnit)
                    .PrincipalAmt = CDec(v_dPrincipalAmt)
                    .Yield = v_dYield
                    .WSYield = v_dWSYield
                    .DealerKeyInDate = G_dtSysNow
                    .DealerKeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                    sStatus = "DONE"
                Case Else
                    sStatus = GetLNKStatusDesc(v_sUploaded)
            End Select
            ' The general key-in stamp is refreshed for every upload code, separately from the
            ' order-only and dealer-only stamps set above.
            .KeyInDate = G_dtSysNow
            .KeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
        End With

        'PJ17-1997
        If v_sInstructionID <> "N/A" Then
            ' The instruction lookup uses its own adapter and connection. It enlists in the
            ' caller's transaction scope, so its update commits or rolls back with the position
            ' row.
            Dim DtFoDORDAVIOInstructionTrn As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable 'Table have 0 rows
            Dim TaFoDORDAVIOInstructionTrn As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter With {.Connection = GetConnection()} 'Connection Table Dataset and Database

            DtFoDORDAVIOInstructionTrn = TaFoDORDAVIOInstructionTrn.GetDataByID(v_sInstructionID)

            ' Only an exact single match gets the new status. With zero or several rows the table
            ' is left unmodified and the Update below writes nothing.
            If DtFoDORDAVIOInstructionTrn.Rows.Count = 1 Then
                DtFoDORDAVIOInstructionTrn(0).Status = sStatus
            End If

            TaFoDORDAVIOInstructionTrn.Update(DtFoDORDAVIOInstructionTrn)
        End If
    End Sub

    ''' <summary>
    ''' Used only for the cancel path. The instruction ID is read from the stored row, not from the
    ''' caller, so a cancel always targets the instruction saved with the trade, and the status text
    ''' comes straight from GetLNKStatusDesc.
    ''' </summary>
    Private Sub ChangeLNKFoStatus(ByRef r_DR As DsProDevFo.FoLnkPositionTrnRow, v_sUploaded As String, v_dCurrentMktYield As Double)

        With r_DR
            .CurrentMktYield = v_dCurrentMktYield
            .Uploaded = v_sUploaded
            .KeyInDate = G_dtSysNow
            .KeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)

        End With

        'PJ17-1997
        If r_DR.qInstructionID <> "N/A" Then
            Dim DtFoDORDAVIOInstructionTrn As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable 'Table have 0 rows
            Dim TaFoDORDAVIOInstructionTrn As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter With {.Connection = GetConnection()} 'Connection Table Dataset and Database

            DtFoDORDAVIOInstructionTrn = TaFoDORDAVIOInstructionTrn.GetDataByID(r_DR.qInstructionID)

            If DtFoDORDAVIOInstructionTrn.Rows.Count = 1 Then
                DtFoDORDAVIOInstructionTrn(0).Status = GetLNKStatusDesc(v_sUploaded)
            End If

            TaFoDORDAVIOInstructionTrn.Update(DtFoDORDAVIOInstructionTrn)
        End If
    End Sub
    'LNK add with setting to default then can refer to FoSdfChgCrt
    Private Sub InitializeLNKFoTrn(ByRef r_DR As DsProDevFo.FoLnkPositionTrnRow)

        ' Dates take g_dtDefaultDate as a placeholder and amounts start at zero. qCPCode starts as
        ' "N/A" while the other codes start blank, so a trade saved without a counterparty still
        ' carries "N/A".
        With r_DR
            .qLnkTrnID = ""
            .qLnkOrderID = ""
            .qInstructionID = ""
            .qFundCode = ""
            .qStockCode = ""
            .qDerType = ""
            .qTrnCode = ""
            .qCurrencyPair = ""
            .BaseCurrency = ""
            .AltCurrency = ""
            .SettCurrency = ""
            .qCPCode = "N/A"
            .TradeDate = g_dtDefaultDate
            .ValueDate = g_dtDefaultDate
            .PayDate = g_dtDefaultDate
            .ExpiryDate = g_dtDefaultDate
            .MaturityDate = g_dtDefaultDate
            .qBankAccNo = ""
            .qRepresentativeID = ""
            .OrderPrincipalAmt = 0
            .PrincipalAmt = 0
            .AltCurUFV = 0
            .SpotPrice = 0
            .StrikePrice = 0
            .LNPrice = 0
            .fPriceMultiple = 0
            .Tenor = 0
            .OrderYield = 0
            .OrderWSYield = 0
            .Yield = 0
            .WSYield = 0
            .CurrentMktYield = 0
            .WSSettleValue = 0
            .WSProfit = 0
            .SettleAmount = 0
            .UnderlyingAsset = ""
            .ValCode = ""
            .ExcelBasis = 0
            .Remarks = ""
            .EmailStatus = "PENDING"
            .Uploaded = ""
            .ErrDesc = ""
            .TreasuryDealer = ""

            .ExchgRateSF = 0
            .OrderKeyInDate = g_dtDefaultDate
            .OrderKeyInBy = ""
            .DealerKeyInDate = g_dtDefaultDate
            .DealerKeyInBy = ""
            .KeyInDate = g_dtDefaultDate
            .KeyInBy = ""
        End With

    End Sub

    ''' <summary>
    ''' Maps the upload code kept on the front-office row to the status text written onto
    ''' instructions. Codes are exact and case-sensitive: "I" gives "PENDING", "OV" gives
    ''' "OVER_NIGHT", and any other value, including blank, gives an empty string.
    ''' </summary>
    Public Function GetLNKStatusDesc(v_sStatus As String) As String

        Select Case v_sStatus
            Case "I"
                GetLNKStatusDesc = "PENDING"
            Case "O"
                GetLNKStatusDesc = "IN_QUEUE"
            Case "F"
                GetLNKStatusDesc = "DONE"
            Case "C"
                GetLNKStatusDesc = "CANCELLED"
            Case "ND"
                GetLNKStatusDesc = "NOT_DONE"
            Case "OV"
                GetLNKStatusDesc = "OVER_NIGHT"
            Case Else
                GetLNKStatusDesc = ""
        End Select

    End Function


#End Region

    ''' <summary>
    ''' Posts back-office events for each fund row in v_DT. The table must supply qFundCode,
    ''' qLnkTrnID, Yield, PrincipalAmt, SettleAmount, WSProfit, AltCurUFV, ExchgRateSF and
    ''' IntReceived. Each row gets a purchase and a roll, and also a maturity and a second roll when
    ''' maturity is already due. All rows share one transaction scope, so a failure on any row
    ''' undoes every row. The created IDs are appended to r_sMessage, one per line.
    ''' </summary>
    Public Sub LNKEvent(v_DT As DataTable, v_sPrcelID As String, v_sTrnCode As String, v_sStockCode As String, _
                             v_dtTradeDate As DateTime, v_dtMaturityDate As DateTime, _
                             v_dtSettleDate As DateTime, v_dtExpiryDate As DateTime, _
                             v_sCPCode As String, v_sSettCur As String, v_sCurrencyPair As String, v_dYTBank As Double, v_sRemarks As String, _
                             v_bReplaceMatDate As Boolean, v_bAutoSettle As Boolean, v_dStrikeRate As Double, v_dSpotRate As Double, _
                             v_dtPlaceAccDate As Date, v_dtMatAccDate As Date, v_dPriceMultiple As Double, _
                             v_sUnderlyingAsset As String, v_iExcelBasis As Integer, v_sValCode As String, v_sDerType As String, _
                             v_dLNPrice As Double, ByRef r_sMessage As String, Optional ov_dExpRate As Double = 0.0)

        Dim sMCTranID As String = ""
        Dim sMatEventID As String = ""
        Dim i As Integer
        ' The ExecuteLNKModule, ReverseLNKEvent and revaluation calls made inside this loop run
        ' under this ambient scope, so their writes commit only when every row has succeeded.
        Using oScope As New Transactions.TransactionScope

            For i = 0 To v_DT.Rows.Count - 1
                Dim sFund As String = CStr(v_DT(i)("qFundCode"))
                ' Reset for each row so a maturity ID from an earlier row is not reported again.
                ' sMCTranID needs no reset because ExecuteLNKModule overwrites it on every call.
                sMatEventID = ""
                ' The close cycle for this fund and stock selects the business date that decides
                ' whether maturity is posted now.
                Dim iCloseCycle As Integer = GetCloseCycle(sFund, v_sStockCode)
                Dim dtBizDate As Date = GetBoBizDate(iCloseCycle)

                ' A non-blank qLnkTrnID marks an edit: the old purchase, and any live maturity
                ' under it, is reversed before the event is posted again. ReverseLNKEvent throws
                ' "Transaction Not Found!" if that ID has no event rows.
                If CStr(v_DT(i)("qLnkTrnID")) <> "" Then  'IF ID EXISTS = EDIT EVENT. If Cash param ID blank = New Event
                    ReverseLNKEvent(CStr(v_DT(i)("qLnkTrnID")), v_bReplaceMatDate, v_dtPlaceAccDate, v_dtMatAccDate)
                End If


                '----- Execute LNK
                ExecuteLNKModule("", "", v_sPrcelID, iCloseCycle, v_sTrnCode, sFund, v_sStockCode, v_dtTradeDate, _
                                 v_dtSettleDate, v_dtSettleDate, v_dtMaturityDate, v_dtPlaceAccDate, v_dtExpiryDate, v_sCPCode, v_sSettCur, _
                                 v_dStrikeRate, v_dSpotRate, _
                                 CDbl(v_DT(i)("Yield")), v_dYTBank, CDbl(v_DT(i)("PrincipalAmt")), _
                                 CDbl(v_DT(i)("SettleAmount")), _
                                 CDbl(v_DT(i)("WSProfit")), CDbl(v_DT(i)("SettleAmount")), v_sRemarks, "", 0, v_bAutoSettle, True, v_dPriceMultiple, v_sUnderlyingAsset, v_iExcelBasis, v_sValCode, v_sDerType, v_dLNPrice, CDbl(v_DT(i)("AltCurUFV")), CDbl(v_DT(i)("ExchgRateSF")), sMCTranID)

                ' sMCTranID now holds the purchase event ID that ExecuteLNKModule generated,
                ' because the trade ID was passed blank. The purchase used the settle date as both
                ' value and pay date, the SettleAmount column as both WS settle value and
                ' settlement-currency cost, and a blank bank account so the fund's default account
                ' is used. This ID is also the master ID for the roll and the maturity below.
                Dim sMatTrnCode As String

                '------ Rollover the LNK
                RollLNK(sMCTranID, "", sFund, v_sStockCode, v_dtPlaceAccDate, True)

                ' The maturity code keeps the first letter of the trade code and adds "M"; for
                ' example, "LP" becomes "LM". ExecuteLNKModule and CalcLNKTran handle maturity
                ' only for "LM".
                sMatTrnCode = Left(v_sTrnCode, 1) & "M"
                ' A maturity date on or before the cycle's business date means the note has
                ' already matured, so the maturity is posted in the same call. A later maturity
                ' date gets only the purchase.
                If v_dtMaturityDate <= GetBoBizDate(iCloseCycle) Then 'today has mature
                    ' An expiry rate is stored and revalued only for DCI rows given a non-zero
                    ' rate. This runs before the maturity call below, so it is in place when the
                    ' maturity is calculated.
                    If ov_dExpRate <> 0 And v_sDerType = "DCI" Then

                        Dim DtExpiryRate As New dsSDFRateRef.aaDORDAVIOPriceSdfDataTable
                        Dim TaExpiryRate As New dsSDFRateRefTableAdapters.aaDORDAVIOPriceSdfTableAdapter
                        Dim DrExpiryRate As dsSDFRateRef.aaDORDAVIOPriceSdfRow
                        TaExpiryRate.Connection = GetConnection()
                        ' Upsert of the expiry price: one row for this date, stock and the fund's
                        ' equity source is updated, otherwise a new row is added.
                        DtExpiryRate = TaExpiryRate.GetDataByDateCodeSource(v_dtExpiryDate, v_sStockCode, CShort(GetDesc("EQTSource", "aaDORDAVIOFundSdf", "qFundCode", sFund)))
                        If DtExpiryRate.Rows.Count = 1 Then
                            DrExpiryRate = DtExpiryRate(0)
                            DrExpiryRate.Price = ov_dExpRate
                            DrExpiryRate.KeyInDate = G_dtSysNow
                            DrExpiryRate.KeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                        Else
                            DrExpiryRate = DtExpiryRate.NewaaDORDAVIOPriceSdfRow
                            DrExpiryRate.qStockCode = v_sStockCode
                            DrExpiryRate.PriceDate = v_dtExpiryDate
                            DrExpiryRate.Source = CShort(GetDesc("EQTSource", "aaDORDAVIOFundSdf", "qFundCode", sFund))
                            DrExpiryRate.Del = 0
                            DrExpiryRate.YTM = 0
                            DrExpiryRate.Sequence = 0
                            DrExpiryRate.Price = ov_dExpRate
                            DrExpiryRate.KeyInDate = G_dtSysNow
                            DrExpiryRate.KeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
                            DtExpiryRate.Rows.Add(DrExpiryRate)
                        End If
                        TaExpiryRate.Update(DtExpiryRate)

                        'PJ18-1526
                        Dim objDCIValuation As New ClassDCIValuation
                        ' Revalues this fund and stock for the row's close cycle, from the expiry
                        ' date up to the maturity accounting date.
                        objDCIValuation.DCIRevaluation(iCloseCycle, 2, v_dtExpiryDate, v_dtMatAccDate, "", sFund, v_sStockCode)
                    End If

                    ' Posts the maturity under the purchase as master, with a new event ID. It
                    ' uses the maturity date for trade, value and pay dates, matAccDate as the
                    ' accounting date, and a far-future expiry. Strike and spot are zero, cost and
                    ' unit face value are negated to unwind the purchase, IntReceived is passed as
                    ' the received interest, and a zero exchange rate is passed so
                    ' ExecuteLNKModule looks the rate up.
                    ExecuteLNKModule("", sMCTranID, v_sPrcelID, iCloseCycle, sMatTrnCode, sFund, v_sStockCode, v_dtTradeDate, _
                                     v_dtMaturityDate, v_dtMaturityDate, v_dtMaturityDate, v_dtMatAccDate, CType("01-JAN-3000", Date), v_sCPCode, v_sSettCur, 0, 0, _
                                     CDbl(v_DT(i)("Yield")), v_dYTBank, CDbl(v_DT(i)("PrincipalAmt")), _
                                     CDbl(v_DT(i)("SettleAmount")), _
                                     CDbl(v_DT(i)("WSProfit")), -CDbl(v_DT(i)("SettleAmount")), v_sRemarks, "", CDbl(v_DT(i)("IntReceived")), v_bAutoSettle, True, v_dPriceMultiple, v_sUnderlyingAsset, v_iExcelBasis, v_sValCode, v_sDerType, v_dLNPrice, -CDbl(v_DT(i)("AltCurUFV")), 0, sMatEventID)
                    ' The roll runs again from the maturity accounting date so the holding
                    ' reflects the maturity.
                    RollLNK(sMCTranID, "", sFund, v_sStockCode, v_dtMatAccDate, True)
                End If
                ' Every message starts with a line break; the trailing Trim strips the leading
                ' one. For example, one row gives "Purchase ID: x created." followed by a maturity
                ' line only when a maturity was posted.
                r_sMessage = r_sMessage & vbCrLf & "Purchase ID: " & sMCTranID & " created."
                If sMatEventID <> "" Then
                    r_sMessage = r_sMessage & vbCrLf & "Maturity ID: " & sMatEventID & " created."
                End If

            Next
            oScope.Complete()
        End Using

        ' Trimmed outside the scope, once all rows have been added.
        r_sMessage = Trim(r_sMessage)
    End Sub

    ''' <summary>
    ''' Builds and posts one back-office LNK transaction. A blank v_sTrnID generates a new ID from
    ''' RiskkRunNo and uses it as both event ID and master ID, so a purchase is its own master.
    ''' Otherwise the given trade ID and master ID are used. The resolved event ID is returned in
    ''' r_sTrnIDOut. Order matters: the row is calculated before it is added and committed,
    ''' auto-settlement needs the computed net proceeds, and the master update runs last.
    ''' </summary>
    Public Sub ExecuteLNKModule(ByVal v_sTrnID As String, ByVal v_sMasterID As String, ByVal v_sParcelID As String, ByVal v_iCycle As Integer, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, _
                                ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, _
                                ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, v_dtExpiryDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, _
                                ByVal v_dStrikeRate As Double, ByVal v_dSpotRate As Double, _
                                ByVal v_dTranYTM As Double, ByVal v_dYTBank As Double, _
                                ByVal v_dPrincipalAmt As Double, ByVal v_dWSSettleValue As Double, ByVal v_dWSProfit As Double, _
                                ByVal v_dCostSC As Double, ByVal v_sRemarks As String, ByVal v_sBankAccNo As String, ByVal v_dIntReceive As Double, ByVal v_bAutoSettle As Boolean, ByVal v_bBOKeyInDeal As Boolean, ByVal v_dPriceMultiple As Double, _
                                ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String, _
                                ByVal v_dLNPrice As Double, ByVal v_dUFV As Double, ByVal v_dExchgRate As Double, ByRef r_sTrnIDOut As String, Optional ByVal v_sCurrencyPair As String = Nothing)

        Dim DtMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim DrMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow
        Dim DtTran As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim TaMstExt As New DsProGenBoTableAdapters.BoDORDAVIOMasterExtTableAdapter 'change name 
        Dim DrTran As DsProGenBo.BoDORDAVIOPositionTrnRow
        Dim DtMstExt As New DsProGenBo.BoDORDAVIOMasterExtDataTable 'change name
        TaMstExt.Connection = GetConnection()
        Dim DrMstExt As DsProGenBo.BoDORDAVIOMasterExtRow 'change name

        Dim sCustodianCode As String = ""
        Dim sPaymentEntity As String = ""
        ' The closing business date for this fund and stock decides at the end whether the current
        ' master or only history is updated.
        Dim dtClosingBizDate As DateTime = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode))

        'Now all holding is FX to fund's ccy
        '------ Exchg Rate -----------
        If v_dExchgRate = 0 Then
            ' A zero rate is looked up between the fund currency and the settlement currency on
            ' the accounting date. If the result is still zero, an exception naming the currency
            ' pair and the date (formatted dd-MMM-yyyy) stops the posting.
            v_dExchgRate = GetExchgRate(v_dtAccDate, GetFundCurrency(v_sFundCode), v_sSettCurrency, 1, "T", 3, sMsg, sErrMsg, GetFundFxSource(v_sFundCode))
            If v_dExchgRate = 0 Then
                Throw New Exception(String.Format("Unable to get {0}-{1} exchange rate on {2}", GetFundCurrency(v_sFundCode), v_sSettCurrency, Format(v_dtAccDate, "dd-MMM-yyyy")))
            End If
        End If
        '-----------------------------

        GetCustodian(v_sFundCode, v_sSettCurrency, sCustodianCode)
        '---- Get Payment Entity
        sPaymentEntity = GetPaymetEntity(v_sFundCode, v_sSettCurrency)

        'If empty bankaccNo then replace it with default bank account
        If v_sBankAccNo = "" Then v_sBankAccNo = GetDFBankAccNo(v_sFundCode, v_sSettCurrency, sPaymentEntity)


        ' The row comes from the shared transaction helper, so columns not set below keep whatever
        ' InitTranDR gives them.
        DrTran = ClsTran.InitTranDR(DtTran)
        If v_sTrnID = "" Then
            DrTran.qEventTrxID = RiskkRunNo(g_CompanyID, "LNK")
            DrTran.qMasterID = DrTran.qEventTrxID
            v_sTrnID = DrTran.qEventTrxID
        Else
            DrTran.qEventTrxID = v_sTrnID
            DrTran.qMasterID = v_sMasterID
        End If
        DrTran.qTrnCode = v_sTrnCode
        DrTran.qProductType = "LNK"
        DrTran.qFundCode = v_sFundCode
        DrTran.qBankAccNo = v_sBankAccNo
        DrTran.TranYTM = v_dTranYTM
        DrTran.WSYTM = v_dYTBank
        DrTran.WSPrice = v_dSpotRate
        DrTran.PaymentEntity = sPaymentEntity
        DrTran.qStockCode = v_sStockCode
        DrTran.TradeDate = v_dtTradeDate
        DrTran.ValueDate = v_dtValueDate
        DrTran.AccDate = v_dtAccDate
        DrTran.PayDate = v_dtPayDate
        DrTran.PurchaseDate = v_dtTradeDate
        DrTran.MaturityDate = v_dtMaturityDate
        ' LCD is the value date and NCD the expiry date. At maturity these are replaced by the
        ' purchase's own values, and CalcLNKTran accrues interest from the holding's LCD.
        DrTran.LCD = v_dtValueDate
        DrTran.NCD = v_dtExpiryDate
        DrTran.ExchgRateSF = v_dExchgRate
        DrTran.UnitFaceValue = CDec(v_dUFV)
        DrTran.CostSC = CDec(v_dCostSC) 'Amount added in SC Ccy. 
        DrTran.qCPCode = v_sCPCode
        DrTran.CustodianCode = sCustodianCode
        DrTran.qTranMethod = 1 '---- Gross Method for including Accrued Interest
        DrTran.SettCurrency = v_sSettCurrency
        DrTran.Remarks = v_sRemarks
        DrTran.SettleGroup = ""
        ' RevDate is set to a far-future placeholder because a new event has no reversal yet.
        DrTran.RevDate = "1-1-3000"

        DrTran.SettFlag = SettlementStatus.Unsettle
        DrTran.ReversalFlag = ReversalStatus.Normal


        DrTran.TranPrice = v_dLNPrice
        DrTran.fTranRefPrice = v_dStrikeRate
        DrTran.ParcelID = v_sParcelID

        ' Only the exact code "LM" is treated as maturity. The trade date becomes the accounting
        ' date. WSYTM, reference price, NCD and LCD are copied from the first transaction of the
        ' master event, so the maturity accrues at the bank yield recorded at purchase. Any other
        ' code keeps the caller's WS profit and stores the WS settle value with its sign flipped.
        If DrTran.qTrnCode = "LM" Then '---- OR  Maturity   
            DrTran.qMasterID = v_sMasterID
            DrTran.TradeDate = v_dtAccDate

            Dim DtPosnTrn As DsProGenBo.BoDORDAVIOPositionTrnDataTable
            DtPosnTrn = ClsTran.GetTranByEventID(v_sMasterID)
            If DtPosnTrn.Rows.Count > 0 Then
                DrTran.WSYTM = CDbl(DtPosnTrn(0)("WSYTM"))
                DrTran.fTranRefPrice = CDbl(DtPosnTrn(0)("fTranRefPrice"))
                DrTran.NCD = DtPosnTrn(0).NCD
                DrTran.LCD = DtPosnTrn(0).LCD
            End If
        Else
            DrTran.WSProfit = CDec(v_dWSProfit)
            ' Amortised value is actually is price. 100 + Amortized value (All amortised to 100 unit). Income is first deduct from clean price
            DrTran.WSSettledValue = CDec(-v_dWSSettleValue)
        End If

        ' MasterBuyID, capitalisation and process dates and the dealer stamp are filled for every
        ' code. The investment type is resolved from fund, stock, product, accounting date and
        ' master.
        DrTran.MasterBuyID = DrTran.qMasterID 'set by GL to group it
        DrTran.CapProcDate = G_dtSysNow
        DrTran.ProcessDate = DrTran.CapProcDate
        DrTran.DealerKeyInDate = G_dtSysNow
        DrTran.DealerKeyInBy = CStr(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name)
        DrTran.qInvType = GetTranInvType(DrTran.qFundCode, DrTran.qStockCode, DrTran.qProductType, DrTran.AccDate, DrTran.qMasterID, False)


        ' The ID is returned before the row is saved, so a caller's variable is already set even
        ' if a later step throws.
        r_sTrnIDOut = DrTran.qEventTrxID

        '---- DCI Extent Column ----
        DtMstExt = TaMstExt.GetDataByMasterIDNEventID(v_sMasterID, v_sMasterID)
        ' An extension row already stored for this master is reused unchanged, so a maturity keeps
        ' the purchase's derivative type, basis and principal. Otherwise a new extension row is
        ' keyed by the master and event IDs and filled from the caller's values.
        If DtMstExt.Rows.Count <> 0 Then
            DrMstExt = DtMstExt.NewBoDORDAVIOMasterExtRow
            DrMstExt = DtMstExt(0)
        Else
            DrMstExt = ClsMaster.InitMasterExtDR(DtMstExt)
            DrMstExt.qMasterID = DrTran.qMasterID
            DrMstExt.qEventTrxID = r_sTrnIDOut
            DrMstExt.DayCountBasis = v_iExcelBasis
            DrMstExt.ValCode = v_sValCode
            DrMstExt.UnderlyingAsset = v_sUnderlyingAsset
            DrMstExt.fPriceMultiple = v_dPriceMultiple
            DrMstExt.SecondPrincipal = CDec(v_dPrincipalAmt)
            DrMstExt.DerType = v_sDerType
            'previously trading wouldnt have DCI Ext, after PUH, it will not be empty from now.
            DtMstExt.Rows.Add(DrMstExt) 'add derivative extension to datatable
        End If
        '--------------------
        DrMstHst = ClsMaster.InitMasterHstDR(DtMstHst)

        ' For a maturity the holding is loaded. If the accounting date is today's cycle business
        ' date and this is not a back-office key-in deal, the current holding is used; in every
        ' other case, the history holding as of the previous weekday is used. Other codes keep the
        ' freshly initialized master row.
        If DrTran.qTrnCode = "LM" Then

            If v_dtAccDate = GetBoBizDate(v_iCycle) And v_bBOKeyInDeal = False Then
                DtMstHst = ClsMaster.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
            ElseIf v_dtAccDate = GetBoBizDate(v_iCycle) And v_bBOKeyInDeal = True Then

                DtMstHst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, GetWeekDay(v_dtAccDate, -1))
            Else
                DtMstHst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, GetWeekDay(v_dtAccDate, -1))
            End If

            ' The first holding row feeds CalcLNKTran; an empty result makes this indexer throw,
            ' which stops the maturity.
            DrMstHst = DtMstHst(0)

        End If

        ' Calculation must run before AddTran and CommitTran so the saved row carries its amounts
        ' and cash movements.
        CalcLNKTran(DrTran, DrMstHst, DrMstExt, v_dIntReceive)
        '----- Add into Transaction
        ClsTran.AddTran(DtTran, DrTran)

        '----- Cash Moovements ---
        ClsTran.CommitTran(DtTran)

        ' Settlement uses SCNetProceed set by CalcLNKTran, so it has to follow the commit.
        AutoSettle(v_bAutoSettle, DtTran)

        'Append Derivative Ext Table
        TaMstExt.Update(DtMstExt)


        '------ Save to current position table only if accumulation date = today
        '----Update Master or History depends on Backdate or Forward Date
        If v_dtAccDate = dtClosingBizDate Then
            ' Only an event whose accounting date equals the closing business date marks the
            ' current master. Back-dated or forward-dated events update history only. v_sTrnID
            ' holds the generated ID when the caller passed it blank.
            ClsMaster.UpdateMstByEventID(v_sTrnID, BooleanType.IsTrue)
        Else
            ClsMaster.UpdateMstByEventID(v_sTrnID, BooleanType.IsFalse)
        End If

    End Sub

    ''' <summary>
    ''' Copies the descriptive fields of a transaction onto a master history row. MaturityProfit
    ''' takes the extension's SecondPrincipal, which CalcLNKTran later uses for non-DCI maturity
    ''' interest. Cost, book value and market value fields are set, and the row added through
    ''' AddMaster, only when v_bAddMst is True.
    ''' </summary>
    Private Sub UpdateLNKMaster(ByVal r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, _
                             ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByVal r_DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow, Optional ByVal v_bAddMst As Boolean = True)

        '---Save to Master hist table
        r_DRMstHst.qMasterID = r_DRTran.qMasterID
        r_DRMstHst.qProductType = r_DRTran.qProductType
        r_DRMstHst.PurchaseDate = r_DRTran.PurchaseDate
        r_DRMstHst.MaturityDate = r_DRTran.MaturityDate
        r_DRMstHst.qFundCode = r_DRTran.qFundCode
        r_DRMstHst.qStockCode = r_DRTran.qStockCode
        r_DRMstHst.ParcelID = r_DRTran.ParcelID
        r_DRMstHst.Status = "A"
        r_DRMstHst.ExchgRate = r_DRTran.ExchgRateSF
        r_DRMstHst.PurchaseYTM = r_DRTran.TranYTM
        r_DRMstHst.qBankAccNo = r_DRTran.qBankAccNo
        r_DRMstHst.fRefPrice = r_DRTran.fTranRefPrice
        r_DRMstHst.CloseCycle = GetCloseCycle(r_DRTran.qFundCode, r_DRTran.qStockCode)
        r_DRMstHst.LCD = r_DRTran.LCD
        r_DRMstHst.NCD = r_DRTran.NCD
        r_DRMstHst.vaHedgeTagKey = 0
        r_DRMstHst.MaturityProfit = r_DRMstExt.SecondPrincipal
        r_DRMstHst.fPriceMultiple = r_DRMstExt.fPriceMultiple

        If v_bAddMst = True Then

            r_DRMstHst.UnitFaceValue = r_DRTran.UnitFaceValue
            r_DRMstHst.CostSC = r_DRTran.CostSC
            r_DRMstHst.CostFC = r_DRTran.TranBuyCapital
            ' the capitalise amount in transaction is +ve but in maintenance is -ve amount.
            r_DRMstHst.BookValue = Math.Abs(r_DRTran.CostFC)
            ' Book value with interest starts equal to book value, both taken as the absolute
            ' foreign-currency cost.
            r_DRMstHst.BookValue1Int = Math.Abs(r_DRTran.CostFC)
            r_DRMstHst.MarketValueSC = r_DRTran.CostSC ' MV in SC ccy should be initial cost (same as accretion). Later will be revalue based on ccy revaluation 
            r_DRMstHst.MarketValueFC = r_DRTran.CostFC ' MV in FC ccy should be initial cost. Later will be revalue based on ccy revaluation 
            r_DRMstHst.RefMarketValueFC = r_DRTran.CostFC ' Some Fund MV for purchase will follow only cost price. No Clean Price revaluation these funds. In AEOD, will be compare with FC only for decide discount/premium reset or not. So put same as cost

            ClsMaster.AddMaster(r_DTMstHst, r_DRMstHst, True)

        End If
    End Sub
    ''' <summary>
    ''' Refuses to delete when the caller's master table is empty, throwing an exception that names
    ''' the master ID. Otherwise it deletes the current master record through the shared helper and
    ''' returns True.
    ''' </summary>
    Private Function DeleteLNKCurrentMst(ByVal v_sMstID As String, ByRef r_DTMstHst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) As Boolean
        If r_DTMstHst.Rows.Count = 0 Then
            Throw New Exception("Cannot find " & v_sMstID & ". Master Record Not Mark As Expired. Please Contact System Administrator")
        End If
        ClsMaster.DeleteCshCurrentMasterRecord(v_sMstID)
        Return True
    End Function
    ''' <summary>
    ''' Settles only when the flag is set. It acts on the first row of the table, which
    ''' ExecuteLNKModule fills with its single transaction, for its net proceeds on its pay date.
    ''' </summary>
    Private Function AutoSettle(ByVal v_bAutoSettle As Boolean, ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) As Boolean
        Dim bAutoSettle As Boolean = False

        If v_bAutoSettle = True Then
            bAutoSettle = True
        End If

        If bAutoSettle = True Then
            'value date then never rollback 
            ClsSettlement.AutoSettle(r_DTTran(0).qEventTrxID, CType(r_DTTran(0).SCNetProceed, Double), 0, True, r_DTTran(0).PayDate)
        End If

    End Function

#Region "Get Database Value"
    ''' <summary>
    ''' Resolves the default bank account for the fund's payment entity. When the settlement
    ''' currency equals the fund currency, the account flagged DefaultedBankLoc is used; for any
    ''' other currency, the one flagged DefaultedBankFor. A blank or "0" result becomes "DF".
    ''' </summary>
    Private Function GetDFBankAccNo(ByVal v_sFundCode As String, ByVal v_sCurrCode As String, ByVal v_sPaymentEntity As String) As String
        Dim sBaseCur As String = ""
        GetDFBankAccNo = ""

        sBaseCur = GetFundCurrency(v_sFundCode) 'change to fund sdf

        'get account number for one sided transaction
        If v_sCurrCode = sBaseCur Then
            ' Single quotes in the currency code are doubled because the value is placed inside a
            ' quoted filter text.
            GetDFBankAccNo = GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", v_sPaymentEntity, " And DefaultedBankLoc = 1 And qCurrencyCode = '" & Replace(v_sCurrCode, "'", "''") & "'")
        Else
            GetDFBankAccNo = GetDesc("qBankAccNo", "aaDORDAVIOBankAccountSdf", "PaymentEntity", v_sPaymentEntity, " And DefaultedBankFor = 1 And qCurrencyCode = '" & Replace(v_sCurrCode, "'", "''") & "'")
        End If

        If GetDFBankAccNo = "" Or GetDFBankAccNo = "0" Then
            GetDFBankAccNo = "DF"
        End If

    End Function

    ''' <summary>
    ''' Finds the custodian through the settlement currency's country, falling back to the fund's
    ''' own counterparty code when none or "0" is found. With a blank fund or currency the output is
    ''' left as the caller passed it, which is blank in ExecuteLNKModule.
    ''' </summary>
    Private Sub GetCustodian(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByRef r_sCustodianCode As String)
        Dim sCountryID As String

        If Trim(v_sFundCode) <> "" And Trim(v_sCurrencyCode) <> "" Then
            sCountryID = GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", v_sCurrencyCode)
            r_sCustodianCode = GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_sFundCode, " AND qCountryID ='" & Replace(sCountryID, "'", "''") & "'")

            If r_sCustodianCode = "" Or r_sCustodianCode = "0" Then
                r_sCustodianCode = GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_sFundCode)
            End If
        End If

    End Sub

#End Region
#Region "Get Database Value"
    ''' <summary>
    ''' Returns the currency pair of the derivative security linked to this stock code. Anything
    ''' other than exactly one match, whether none or several, throws.
    ''' </summary>
    Private Function GetCcyPairFromDCIStockCode(ByVal v_sStockCode As String) As String
        GetCcyPairFromDCIStockCode = ""

        Dim DtDer As New dsSDFDer.aaDerSecurityPdfDataTable ' change name
        Dim TaDer As New dsSDFDerTableAdapters.aaDerSecurityPdfTableAdapter 'change
        TaDer.Connection = GetConnection()
        DtDer = TaDer.GetDataByDerLink(v_sStockCode)
        If DtDer.Rows.Count = 1 Then
            GetCcyPairFromDCIStockCode = DtDer(0).qCurrencyPair
        Else
            Throw New Exception("Stock Code Not found in derivative security table!")
        End If
    End Function
#End Region

    ''' <summary>
    ''' Rolls LNK holdings for the fund, stock and master from v_dtDate. Unless ov_bSkipVal is True,
    ''' it then revalues close cycles 0 and 1 from that date up to the cycle-0 business date, with
    ''' warnings returned in r_sWarningMsg. It returns True once done; errors propagate to the
    ''' caller.
    ''' </summary>
    Public Function RollLNK(v_sMasterID As String, ByRef r_sWarningMsg As String, Optional v_sFundCode As String = Nothing, Optional v_sStockCode As String = Nothing, Optional v_dtDate As Date = Nothing, Optional ov_bSkipVal As Boolean = False) As Boolean
        Dim dtBizDate As Date = GetBoBizDate(0)

        Dim objClassGenRoll As New ClassGenRoll

        objClassGenRoll.Roll(v_dtDate, "LNK", v_sFundCode, v_sStockCode, v_sMasterID)

        'LNK Valuation is hardcode value. So do not need to valuate
        If ov_bSkipVal = False Then
            'PJ18-1526
            Dim objDCIValuation As New ClassDCIValuation
            objDCIValuation.DCIRevaluation(0, 2, v_dtDate, dtBizDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
            objDCIValuation.DCIRevaluation(1, 2, v_dtDate, dtBizDate, r_sWarningMsg, v_sFundCode, v_sStockCode)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Loads the master holding for one master ID. Dates before the cycle's business date read
    ''' history and later dates read the current holding. If nothing is found, the previous
    ''' weekday's history row is copied in with HistoryDate set to the requested date. If still
    ''' nothing, one initialized row is added, so the caller always receives at least one row.
    ''' </summary>
    Private Sub GetLNKMst(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByRef r_DTMst As DsProGenBo.BoDORDAVIOPositionMstHstDataTable, Optional ByVal v_dtHistoryDate As Date = Nothing)
        If IsNothing(v_dtHistoryDate) Then
            v_dtHistoryDate = g_dtDefaultDate
        Else
            v_dtHistoryDate = GetWeekDay(v_dtHistoryDate)
        End If
        Dim dtBizDate As Date = GetBoBizDate(GetCloseCycle(v_sFundCode, v_sStockCode))

        If v_dtHistoryDate < dtBizDate Then
            r_DTMst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, v_dtHistoryDate)
        Else
            r_DTMst = ClsMaster.GetCurrenctHolding(v_sFundCode, v_sStockCode, v_sMasterID)
        End If

        If r_DTMst.Rows.Count = 0 Then 'For scenario when no current holding due to same day purchase+maturity, then get from historic. 
            Dim DTHistoryMst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
            DTHistoryMst = ClsMaster.GetHistoryHolding(v_sFundCode, v_sStockCode, v_sMasterID, GetWeekDay(v_dtHistoryDate, -1))
            If DTHistoryMst.Rows.Count <> 0 Then
                Dim DrMst As DsProGenBo.BoDORDAVIOPositionMstHstRow = r_DTMst.NewBoDORDAVIOPositionMstHstRow
                DrMst.ItemArray = DTHistoryMst(0).ItemArray
                ' qMasterFlag is 1 only when the history date is the default date, marking the
                ' copied row as the current master; otherwise 0.
                DrMst.qMasterFlag = IIf(v_dtHistoryDate = g_dtDefaultDate, 1, 0)
                DrMst.HistoryDate = v_dtHistoryDate
                r_DTMst.Rows.Add(DrMst)
            End If
        End If

        If r_DTMst.Rows.Count = 0 Then 'if no primary mst hist record, then intialize 1
            Dim DrMst As DsProGenBo.BoDORDAVIOPositionMstHstRow = ClsMaster.InitMasterHstDR(r_DTMst)
            r_DTMst.Rows.Add(DrMst)
        End If

    End Sub

    ''' <summary>
    ''' Fills the amount columns of a purchase ("LP") or maturity ("LM") transaction from the
    ''' holding row and the derivative extension. Other codes get only the zero amortisation and the
    ''' currency control. The exchange rate is looked up only when it is still zero.
    ''' </summary>
    Private Sub CalcLNKTran(ByRef r_DRTran As DsProGenBo.BoDORDAVIOPositionTrnRow, ByRef r_DRMstHst As DsProGenBo.BoDORDAVIOPositionMstHstRow, ByRef r_DRMstExt As DsProGenBo.BoDORDAVIOMasterExtRow, ByVal v_dIntReceive As Double)
        Dim sFundCur As String
        Dim sStockCur As String
        Dim iBasis As Double
        Dim sFloatCur As String
        Dim t_dWSCCYAccrInt As Double 'change name
        Dim t_dFAccrInt As Double

        sFundCur = GetFundCurrency(r_DRTran.qFundCode)
        sStockCur = GetStockCurrency(r_DRTran.qStockCode)
        iBasis = CDbl(GetDesc("Basis", "aaDerSecurityPdf", "qStockCode", r_DRTran.qStockCode))
        sFloatCur = GetDesc("qFloatCurrency", "aaDerSecurityPdf", "qStockCode", r_DRTran.qStockCode)

        '------ Exchg Rate -----------

        'LNK always use Spot 

        If r_DRTran.ExchgRateSF = 0 Then
            sMsg = ""
            sErrMsg = ""
            r_DRTran.ExchgRateSF = GetExchgRate(r_DRTran.AccDate, sFundCur, sStockCur, 1, "T", 3, sMsg, sErrMsg, GetFundFxSource(r_DRTran.qFundCode))
            If Trim(sErrMsg) <> "" Then
                Throw New Exception(sErrMsg)
            End If
        End If
        '-----------------------------

        Select Case r_DRTran.qTrnCode

            ' Purchase worked example: CostSC 1000 at rate 4 gives CostFC 250, SCNetProceed -1000,
            ' TranSCControl 1000, TranProceed -250 and TranBuyCapital 250. The cumulative face
            ' value and cost add this trade to the holding.
            Case "LP" ' Purchase
                r_DRTran.CummFV = r_DRMstHst.UnitFaceValue + r_DRTran.UnitFaceValue
                r_DRTran.CostFC = Math.Abs(Math.Round(CDbl(r_DRTran.CostSC) / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero))
                r_DRTran.CummCost = r_DRMstHst.CostFC + r_DRTran.CostFC

                r_DRTran.SCNetProceed = -Math.Abs(r_DRTran.CostSC)
                r_DRTran.SCGrossProceed = -Math.Abs(r_DRTran.CostSC)
                r_DRTran.TranIncome = 0
                r_DRTran.TranBuyCapital = Math.Abs(r_DRTran.CostFC)
                r_DRTran.TranFXGnL = 0
                r_DRTran.TranProceed = CDbl(r_DRTran.SCNetProceed) / r_DRTran.ExchgRateSF
                r_DRTran.TranSCControl = -r_DRTran.SCNetProceed
                r_DRTran.TranExpenses = 0

            Case "LM" ' Mature
                Dim dCurrCP As Double

                ' DCI pays the lower of cost and face value times the current price, rounded in
                ' settlement currency. For example, cost 1000, face 500 and price 1.8 give 900, a
                ' capital loss of 100. Other types return the full cost at price 1, so their
                ' capital gain is zero.
                If r_DRMstExt.DerType = "DCI" Then
                    dCurrCP = Math.Min(r_DRMstHst.CostSC, CurrencyRound(CDbl(r_DRMstHst.UnitFaceValue) * r_DRMstHst.PriceCurr, r_DRTran.SettCurrency))
                    r_DRTran.TranPrice = r_DRMstHst.PriceCurr
                Else
                    dCurrCP = CDbl(r_DRMstHst.CostSC)
                    r_DRTran.TranPrice = 1
                End If

                Dim t_dRecINT As Double = 0
                Dim t_dbAccNonCompInt_WS As Double = 0
                Dim dTMIncome As Double
                Dim dTMCapitalGL As Double
                ' Interest is computed only when none is supplied. DCI accrues on cost from LCD to
                ' maturity at the transaction yield, and other types take MaturityProfit minus
                ' cost, for example 1050 - 1000 = 50. The WS accrual always uses the bank yield.
                If v_dIntReceive = 0 Then
                    If r_DRMstExt.DerType = "DCI" Then
                        ' Changes to computation of interest for Maturity Incorporates LCD and bank's YTM for the first day
                        t_dRecINT = CurrencyRound(ClsVal.AccrIntM(r_DRMstHst.LCD, r_DRMstHst.MaturityDate, CDbl(r_DRMstHst.CostSC), r_DRTran.TranYTM, r_DRMstExt.DayCountBasis), r_DRTran.SettCurrency)
                    Else
                        t_dRecINT = CDbl(r_DRMstHst.MaturityProfit - r_DRMstHst.CostSC)
                    End If
                    t_dbAccNonCompInt_WS = CurrencyRound(ClsVal.AccrIntM(r_DRMstHst.LCD, r_DRMstHst.MaturityDate, CDbl(r_DRMstHst.CostSC), r_DRTran.WSYTM, r_DRMstExt.DayCountBasis), r_DRTran.SettCurrency)
                Else
                    ' Changes to computation of interest for Maturity Incorporates LCD and bank's YTM for the first day
                    t_dRecINT = v_dIntReceive
                    t_dbAccNonCompInt_WS = CurrencyRound(ClsVal.AccrIntM(r_DRMstHst.LCD, r_DRMstHst.MaturityDate, CDbl(r_DRMstHst.CostSC), r_DRTran.WSYTM, r_DRMstExt.DayCountBasis), r_DRTran.SettCurrency)
                End If

                ' Capital gain in settlement currency; it is converted at the transaction rate and
                ' stored negated in TranGains. For the DCI example, -100 at rate 4 gives TranGains
                ' 25.
                dTMCapitalGL = dCurrCP - CDbl(r_DRMstHst.CostSC)

                dTMIncome = t_dRecINT / r_DRTran.ExchgRateSF
                t_dWSCCYAccrInt = t_dbAccNonCompInt_WS / r_DRTran.ExchgRateSF

                ' For the non-DCI example at rate 4, gross and net proceeds are 1050, TranIncome
                ' is -12.5 and TranProceed 262.5. Reversing the holding's foreign cost brings
                ' CummCost to zero when the whole holding matures.
                r_DRTran.SCGrossProceed = Math.Abs(CDbl(t_dRecINT) + CDbl(dCurrCP))
                r_DRTran.WSSettledValue = Math.Round(CDbl(dCurrCP) + CDbl(t_dbAccNonCompInt_WS), 2, MidpointRounding.AwayFromZero)
                r_DRTran.TranIncome = -Math.Round(CDbl(dTMIncome), 2, MidpointRounding.AwayFromZero)
                r_DRTran.TranExpenses = 0

                r_DRTran.SCNetProceed = r_DRTran.SCGrossProceed
                r_DRTran.TranSCControl = -r_DRTran.SCNetProceed
                r_DRTran.CostFC = r_DRMstHst.CostFC * -1
                r_DRTran.CummCost = r_DRMstHst.CostFC + r_DRTran.CostFC ' Since CostFC is -ve
                r_DRTran.CummFV = r_DRMstHst.UnitFaceValue + r_DRTran.UnitFaceValue
                r_DRTran.TranBuyCapital = r_DRTran.CostFC
                r_DRTran.TranFXGnL = CDbl(r_DRTran.CostSC) / r_DRTran.ExchgRateSF + CDbl(r_DRMstHst.CostFC) + t_dFAccrInt
                r_DRTran.TranGains = -Math.Round(CDbl(dTMCapitalGL) / r_DRTran.ExchgRateSF, 2, MidpointRounding.AwayFromZero)
                r_DRTran.TranProceed = CDbl(r_DRTran.SCNetProceed) / r_DRTran.ExchgRateSF
                r_DRTran.PurchaseDate = r_DRMstHst.PurchaseDate
        End Select

        ' Amortisation is zero for every code, and the currency control is set last so it sees the
        ' final amounts.
        r_DRTran.TranAmortAccre = 0

        ClsTran.SetTranCurCtrl(r_DRTran.SettCurrency, GetFundCurrency(r_DRTran.qFundCode), r_DRTran)
    End Sub
#Region "Reverse LNK Transaction"
    ''' <summary>
    ''' Reverses the event in each row's qEventTrxID inside one scope, so a failure on any row rolls
    ''' back every reversal. It returns True when all succeed.
    ''' </summary>
    Public Function ReverseLNKEventDT(ByVal v_DT As DataTable, ByVal v_bReplaceMatDate As Boolean, ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date) As Boolean
        Dim i As Integer
        ReverseLNKEventDT = False
        Using objScope As New TransactionScope
            For i = 0 To v_DT.Rows.Count - 1
                ReverseLNKEvent(v_DT(i)("qEventTrxID"), v_bReplaceMatDate, v_dtRevAccDate, v_dtRevMatDate)
            Next
            objScope.Complete()
        End Using

        Return True
    End Function
    ''' <summary>
    ''' Reverses a purchase and any live maturity posted under it, then rolls the holding again
    ''' without revaluation. A purchase's event ID equals its master ID, so v_sTranID is also used
    ''' to find the maturity. With no event rows it throws "Transaction Not Found!".
    ''' </summary>
    Public Function ReverseLNKEvent(ByVal v_sTranID As String, ByVal v_bReplaceMatDate As Boolean, _
                                           ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date) As Boolean
        Dim sMatEventID As String = ""
        ReverseLNKEvent = False
        Dim TaLNKPosnTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter 'change Registeration from 
        Dim DtLNKPosnTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable ' change from svmstr
        Dim DtLNKPosntrnC As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        TaLNKPosnTrn.Connection = GetConnection()
        DtLNKPosnTrn = TaLNKPosnTrn.GetDataByEventID(v_sTranID)

        If DtLNKPosnTrn.Rows.Count > 0 Then
            Using oScope As New TransactionScope
                Dim sPurchaseTrnID As String = DtLNKPosnTrn(0).qEventTrxID
                'PJ16
                Dim iCycle As Integer = GetCloseCycle(DtLNKPosnTrn(0).qFundCode, DtLNKPosnTrn(0).qStockCode)
                Dim dtCurrentBizDate As DateTime = GetBoBizDate(iCycle)

                'get maturity transactionn
                sMatEventID = GetDesc("qEventTrxID", "BoDORDAVIOPositionTrn", "qMasterID", v_sTranID, " And qTrnCode = 'LM' And ReversalFlag = 0 And qProductType = 'LNK'")

                Dim DTmatTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable
                DTmatTran = TaLNKPosnTrn.GetDataByEventID(sMatEventID)
                'REVERSE ANY MATURITY EVENT
                If DTmatTran.Rows.Count = 1 Then
                    Dim v_sMatTran = DTmatTran(0).qEventTrxID
                    ' Unless the caller asks to replace it, the maturity is reversed at its own
                    ' accounting date.
                    If v_bReplaceMatDate = False Then v_dtRevMatDate = CDate(DTmatTran(0).AccDate)
                    ' A blank, "0" or "N/A" ID is skipped even when a row was returned.
                    If v_sMatTran <> "" And v_sMatTran <> "0" And v_sMatTran <> "N/A" Then
                        ClsReverse.TranReverse(v_sMatTran, v_dtRevMatDate, v_dtRevMatDate)

                    End If

                ElseIf DTmatTran.Rows.Count > 1 Then
                    ' Several live maturities under one master throw, and the scope rolls back
                    ' without reversing anything.
                    Throw New Exception("More than one maturity transaction found! Please contact system administrator.")
                End If

                ' The purchase is reversed after its maturity, at the caller's accounting date.
                ClsReverse.TranReverse(sPurchaseTrnID, v_dtRevAccDate, v_dtRevAccDate)

                '---- Update Master Hist to Normal 


                RollLNK(DtLNKPosnTrn(0).Item("qMasterID"), "", DtLNKPosnTrn(0).Item("qFundCode"), DtLNKPosnTrn(0).Item("qStockCode"), v_dtRevAccDate, True)


                ' The scope commits only after both reversals and the roll succeed.
                oScope.Complete()
            End Using
        Else
            Throw New Exception("Transaction Not Found!")
        End If


        ReverseLNKEvent = True
    End Function
#End Region


End Class
End Namespace
