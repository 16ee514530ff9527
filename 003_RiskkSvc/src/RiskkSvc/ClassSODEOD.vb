' Runs the cycle's back-office day jobs: bond coupon generation, bond maturity, cash maturity, a
' gate that checks front-office positions are posted and settled, and the check-and-advance of the
' cycle's script sequence. The bond and cash jobs load holdings through typed table adapters
' opened on RiskkCommon.GetConnection. They date those holdings with RiskkUtility business dates
' for the cycle and pass each holding to ClassBond.BondEVT or ClassCash.ExecuteCshModule to post
' the event. Results come back through ByRef message strings, and the Boolean or Integer return
' tells the caller whether the step passed. ChkUpdCycleSeq tells a caller whether a script is due,
' already run or out of order, and records progress after it runs.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.ServiceModel
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Model
Imports ValmeLor.ClassCommonLib
Imports Omgeo.Model.BrokerAssetManagerInstruction

Namespace RiskkSvc
Partial Public Class ClassSODEOD
#Region "Bond Coupon - CRON JOB"
    ''' <summary>
    ''' Has two modes. With ov_bSOD True it is the scheduled run on the cycle's business date and
    ''' uses master flag 1. With ov_bSOD False it is a manual run for one fund and stock on
    ''' ov_dtAccDate and uses flag 0. When ov_sSrc is "LCDNCD", an empty holding set is reported
    ''' through r_sErrMesg and the function returns False instead of throwing, and the
    ''' existing-coupon check is skipped.
    ''' </summary>
    Public Function SodBndCoupon(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_bSOD As Boolean = True, Optional ByVal ov_dtAccDate As Date = Nothing, Optional ByVal ov_sStock As String = Nothing, Optional ByVal ov_sFund As String = Nothing, Optional ByVal ov_sSrc As String = "") As Boolean
        Dim dtGenDt, dtLCD, dtNCD, dtStartDateOfBizDate, dtToday As Date

        Dim taBnd As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetBNDHoldingTableAdapter
        taBnd.Connection = RiskkCommon.GetConnection
        Dim tbBnd As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable
        Dim objBond As New ClassBond
        ' Generation date for the scheduled run; the manual branch replaces it with ov_dtAccDate.
        dtGenDt = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim iFlagID As Integer

        Dim taMstUpd As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        taMstUpd.Connection = RiskkCommon.GetConnection
        Dim tbMstUpd As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable

        If ov_bSOD Then
            iFlagID = 1
            tbBnd = taBnd.GetBndHoldingForCoupon(iFlagID, dtGenDt, v_iCycle, Nothing, Nothing, Nothing)
            ' Master rows are loaded with the same flag as the holdings so the lookup in the loop
            ' can find each holding's row by flag, history date and master ID.
            tbMstUpd = taMstUpd.GetDataByMstFlagStatusHistoryDtProductType(iFlagID, "A", "BND", Nothing)
        Else
            If IsNothing(ov_dtAccDate) Then
                Throw New Exception("NCD Date is require")
            End If
            dtGenDt = ov_dtAccDate

            ' The weekday before the generation date. It narrows both the holding query and the
            ' master-row load in manual mode.
            dtStartDateOfBizDate = RiskkUtility.GetWeekDay(dtGenDt, -1)
            iFlagID = 0
            tbBnd = taBnd.GetBndHoldingForCoupon(iFlagID, ov_dtAccDate, v_iCycle, ov_sFund, ov_sStock, dtStartDateOfBizDate)
            ' Exit Function leaves the Boolean result at its default False, so an LCDNCD caller
            ' sees failure with a message rather than an exception.
            If tbBnd.Rows.Count < 1 Then
                If ov_sSrc = "LCDNCD" Then
                    r_sErrMesg = "No Holding to generate coupon"
                    Exit Function
                Else
                    Throw New Exception("There is no Holding for the selected record")
                End If

            End If
            Dim taChkTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            Dim tbChkTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
            taChkTrn.Connection = RiskkCommon.GetConnection
            ' Refuses to generate a second coupon when "BI" transactions already exist for the
            ' fund, stock and date. The message asks the user to reverse them first.
            If ov_sSrc <> "LCDNCD" Then
                If taChkTrn.GetDataByFundStockAccDateTrnCode(ov_sFund, ov_sStock, ov_dtAccDate, "BI").Rows.Count > 0 Then
                    Throw New Exception("Coupon Exist for Stock " & ov_sStock & " NCD date between (+-30) of " & CStr(ov_dtAccDate) & "Please reverse the Coupon transactions if you wish to regenerate a new one")
                End If

            End If

            tbMstUpd = taMstUpd.GetDataByMstFlagStatusHistoryDtProductType(iFlagID, "A", "BND", dtStartDateOfBizDate)
        End If
        dtToday = RiskkUtility.G_dtSysNow
        ' The reported count includes every holding row, both the zero-coupon rolls and the posted
        ' coupons.
        For I As Integer = 0 To tbBnd.Rows.Count - 1
            Dim drMstUpd As DsProGenBo.BoDORDAVIOPositionMstHstRow
            drMstUpd = tbMstUpd.FindByqMasterFlagHistoryDateqMasterID(iFlagID, tbBnd(I).HistoryDate, tbBnd(I).qMasterID)
            ' For a zero-coupon bond no event is posted. The coupon dates simply roll forward: the
            ' old NCD becomes the LCD and the NCD is taken from the bond security's NCD.
            If tbBnd(I).Coupon = 0 Then
                drMstUpd.LCD = drMstUpd.NCD
                drMstUpd.NCD = tbBnd(I).BndSecNCD
            Else
                Dim obValuation As New ClassValuation
                ' Works out the next LCD and NCD from the row's current NCD, maturity and
                ' frequency, with the day-count and holiday adjustments. Only dtNCD is used
                ' afterwards, as the new next coupon date passed to BondEVT.
                obValuation.GetLcdNcd(drMstUpd.NCD, tbBnd(I).MaturityDate4NCD, tbBnd(I).Frequency, dtLCD, dtNCD, True, drMstUpd.MaturityDate, tbBnd(I).ExcelBasis, tbBnd(I).HolBasis, tbBnd(I).LCDAdj, tbBnd(I).NCDAdj)
                ' Posts a "BI" event on the generation date. The face value is unit plus ex face
                ' value and the price is 100. Both the current NCD and the newly computed NCD are
                ' passed, and ov_bSOD is forwarded so the event knows which mode produced it.
                objBond.BondEVT(drMstUpd.qMasterID, "", drMstUpd.qFundCode, drMstUpd.qStockCode,
                                              dtGenDt, "BI", "", CDbl(drMstUpd.UnitFaceValue + drMstUpd.ExFaceValue), 0, 100, drMstUpd.PurchaseYTM, 0, 0, 0, Nothing, dtGenDt, dtGenDt, "", drMstUpd.ParcelID,
                                              0, "0", 0, dtToday, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "N/A", "", drMstUpd.NCD, dtNCD, -1, 0, 0, 0, 0, 0, drMstUpd.qInvType, drMstUpd.MaturityDate, ov_bSOD, "")
            End If
            drMstUpd = Nothing
        Next
        r_sMesg = "100% Completed - Total of " & CStr(tbBnd.Rows.Count) & " Coupon generated"

        ' A single batch update after the loop. It saves the LCD/NCD rolls made on zero-coupon
        ' rows, so an exception inside the loop leaves those rolls unsaved.
        taMstUpd.Update(tbMstUpd)
        Return True
    End Function
#End Region
#Region "Bond Maturity - CRON JOB"
    ''' <summary>
    ''' Posts maturity events. The scheduled mode uses flag 1 and the cycle's previous and current
    ''' business dates. The manual mode uses flag 0 and the dates derived from ov_dtMaturityDt for
    ''' one fund and stock.
    ''' </summary>
    Public Function SodBndMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, Optional ByVal ov_bSOD As Boolean = True, Optional ByVal ov_dtMaturityDt As Date = Nothing, Optional ByVal ov_sStock As String = Nothing, Optional ByVal ov_sFund As String = Nothing) As Boolean
        Dim dtGenDt, dtStartDateOfBizDate, dtLastBizDate, dtToday As Date
        Dim sBndType As String
        Dim iFlagID As Integer
        '_______________________________________________________________
        '   Purpose : End Of Maturity Process -> update Maturity Stock on Maturity Date
        '
        '   Accept : v_iCycle
        '
        '   Return : 
        '_______________________________________________________________
        dtGenDt = RiskkUtility.GetBoBizDate(v_iCycle, 0)


        ' Previous business date. Together with dtGenDt it bounds the window of maturing holdings
        ' passed to GetBndHoldingForMaturity.
        dtLastBizDate = RiskkUtility.GetBoBizDate(v_iCycle, -1)
        Dim objBond As New ClassBond
        Dim obj As New ClassMaster
        Dim taBnd As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetBNDHoldingTableAdapter
        taBnd.Connection = RiskkCommon.GetConnection
        Dim tbBnd As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetBNDHoldingDataTable
        Dim taMstUpd As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        If ov_bSOD Then
            iFlagID = 1
            tbBnd = taBnd.GetBndHoldingForMaturity(iFlagID, dtLastBizDate, dtGenDt, v_iCycle, Nothing, Nothing, Nothing)
        Else
            iFlagID = 0
            If IsNothing(ov_dtMaturityDt) Then
                Throw New Exception("Maturity Date is required")
            End If
            ' In manual mode both window ends come from the supplied maturity date rather than the
            ' cycle.
            dtLastBizDate = RiskkUtility.GetLstBizDateByDate(ov_dtMaturityDt)
            dtGenDt = ov_dtMaturityDt

            dtStartDateOfBizDate = RiskkUtility.GetWeekDay(dtGenDt, -1)
            tbBnd = taBnd.GetBndHoldingForMaturity(iFlagID, dtLastBizDate, dtGenDt, v_iCycle, ov_sFund, ov_sStock, dtStartDateOfBizDate)

            Dim taChkTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            taChkTrn.Connection = RiskkCommon.GetConnection
            Dim tbChkTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable

            ' The duplicate check matches the codes "BM", "TM" and "QM".
            If taChkTrn.GetDataByFundStockAccDateTrnCode(ov_sFund, ov_sStock, dtGenDt, "BM|TM").Rows.Count > 0 Or taChkTrn.GetDataByFundStockAccDateTrnCode(ov_sFund, ov_sStock, dtGenDt, "QM").Rows.Count > 0 Then
                ' Both queries run because the condition uses Or, not OrElse. Any matching row on
                ' either query stops the manual run before anything is posted.
                Throw New Exception("Maturity Exist for Stock " & ov_sStock & " Maturity Date between (+-30) of " & CStr(ov_dtMaturityDt) & "Please reverse the Maturity transactions if you wish to regenerate a new one")
            End If

        End If
        dtToday = RiskkUtility.G_dtSysNow
        ' Unlike the coupon job, an empty holding set here is not an error; the message then
        ' reports 0 records.
        For i As Integer = 0 To tbBnd.Rows.Count - 1
            With tbBnd(i)
                ' The event code is TM when Term is 0 and BM otherwise. A qBondType of 27
                ' overrides both with QM, because that test runs last.
                If .Term = 0 Then sBndType = "TM" Else sBndType = "BM"
                If .qBondType = 27 Then sBndType = "QM"


                ' Posts the maturity at price 100, passing the face value, the sterling-free
                ' CostSC as cost, and the holding's own LCD and NCD.
                objBond.BondEVT(.qMasterID, "", .qFundCode, .qStockCode, dtGenDt, sBndType, "", .UnitFaceValue, .CostSC, 100, 0, .UnitFaceValue, .UnitFaceValue, 0,
                            dtGenDt, dtGenDt, dtGenDt, "", .ParcelID, 0, "0", 1, dtToday, ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "N/A", "",
                            .LCD, .NCD, -1, 0, 0, 0, 0, 0, .qInvType, .MaturityDate, ov_bSOD, "")
            End With
        Next
        r_sMesg = "100% Completed - " & CStr(tbBnd.Rows.Count) & " Records processed during Bond Maturity"
        Return True
    End Function
#End Region
#Region "Cash Maturity - CRON JOB"

    ''' <summary>
    ''' Posts cash maturities for every cash holding that falls in the cycle's window. It has no
    ''' manual mode and always queries with flag 1 for the current company.
    ''' </summary>
    Public Function SodCshMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
        '_______________________________________________________________
        '   Purpose : End Of Cash Maturity Process -> update Query Cash Transaction 
        '
        '   Accept : v_iCycle
        '
        '   Return : 
        '_______________________________________________________________
        Dim dtLastBizDate As Date
        dtLastBizDate = RiskkUtility.GetBoBizDate(v_iCycle, -1)
        Dim dtGenDt As Date
        Dim iCntGen As Integer = 0
        Dim obj As New ClassMaster
        Dim sCshType As String = ""
        Dim sPrevFund As String = ""
        Dim sFundCurr As String = ""
        Dim dExchRate As Double


        Dim obCsh As New ClassCash
        Dim taPs As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetCashHoldingSelectTableAdapter
        taPs.Connection = RiskkCommon.GetConnection
        Dim tbPs As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetCashHoldingSelectDataTable

        Dim sCtryID As String = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")

        Dim DtFrom As Date = RiskkUtility.GetBoBizDate(v_iCycle, -1)
        ' The window's upper end is one day past the current business date. So for business date
        ' D, holdings from the previous business date up to D plus one day are selected.
        Dim DtLast As Date = DateAdd(DateInterval.Day, 1, RiskkUtility.GetBoBizDate(v_iCycle, 0))
        ' The "%%" argument passes a match-all pattern for the last filter of the query.
        tbPs = taPs.GetDataByForCashMaturity(1, DtFrom, DtLast, v_iCycle, g_CompanyID, "%%")
        dtGenDt = RiskkUtility.GetBoBizDate(v_iCycle, 0)
        Dim sCusID As String
        Dim dtToday As Date = RiskkUtility.G_dtSysNow
        For i As Integer = 0 To tbPs.Rows.Count - 1
            With tbPs(i)
                Dim tbCshTrn As System.Data.DataTable = Nothing
                Dim RERCost As Double = 00.0
                Dim ParcelID As String = ""
                ' Holdings whose stock code starts with "RER" or "REG" need the parcel of their
                ' earlier event. It is read from the first transaction whose event ID equals the
                ' holding's master ID. If no transaction is found, ParcelID stays empty.
                If Left(.qStockCode, 3) = "RER" Or Left(.qStockCode, 3) = "REG" Then

                    Dim tbCshTrnChk As DsProCshBo.BoDORDAVIOPositionTrnDataTable
                    Dim taCshTrnChk As New DsProCshBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                    taCshTrnChk.Connection = RiskkCommon.GetConnection
                    tbCshTrnChk = New DsProCshBo.BoDORDAVIOPositionTrnDataTable
                    tbCshTrnChk = taCshTrnChk.GetDataByqEventTrxID(.qMasterID)
                    If tbCshTrnChk.Rows.Count > 0 Then
                        ParcelID = tbCshTrnChk(0).ParcelID
                    End If


                    If Left(.qStockCode, 3) = "RER" Then sCshType = "RF" Else sCshType = "RH"
                Else
                    ' Other codes take their first letter plus "M". For example, a code starting
                    ' "F" gives "FM", and a code starting "B" gives "BM", which is remapped to
                    ' "HM" just below.
                    sCshType = Left(.qStockCode, 1) & "M"
                End If
                If sCshType = "BM" Then
                    sCshType = "HM"
                End If
                Dim sMturType As String = ValmeLor.ClassCommonLib.GetParam(.qStockCode, "*", 3)
                ' The fund currency is cached across rows and fetched again only when the fund
                ' changes. Rows grouped by fund therefore cost one lookup per fund.
                If sPrevFund <> .qFundCode Then
                    sFundCurr = RiskkUtility.GetFundCurrency(.qFundCode)
                End If

                ' The rate runs from fund currency to stock currency as of the previous business
                ' date, using the fund's own FX source. r_sMesg and r_sErrMesg are passed ByRef
                ' here, so the final assignment after the loop is what the caller sees in r_sMesg.
                dExchRate = RiskkUtility.GetExchgRate(dtLastBizDate, sFundCurr, .StockCurrency, 1, "T", 3, r_sMesg, r_sErrMesg, RiskkUtility.GetFundFxSource(.qFundCode))
                sCusID = RiskkUtility.GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", .StockCurrency, "")
                ' The custodian code is found in two steps: the country of the stock currency,
                ' then the fund's custodian in that country. Single quotes in the country ID are
                ' doubled before being placed into the extra filter text.
                Dim sCPCd As String = RiskkUtility.GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", .qFundCode, " AND qCountryID ='" & Replace(sCusID, "'", "''") & "'")

                ' Both the holding's own ParcelID and the parcel recovered for RER/REG holdings
                ' are passed. tbCshTrn goes in as Nothing and RERCost as 0.
                obCsh.ExecuteCshModule(False, .qMasterID, sCshType, .qFundCode, .qStockCode,
                                                   .PurchaseDate, .PurchaseDate, .MaturityDate, .MaturityDate, dtGenDt,
                                                   .qCPCode, .StockCurrency, dExchRate, .PurchaseYTM, .UnitFaceValue, .CostSC, .CostFC,
                                                   .UnitFaceValue, .MarketValueFC, sCPCd, dtToday, ServiceSecurityContext.Current.PrimaryIdentity.Name, .ParcelID,
                                                   .qBankAccNo, 0, "SOD Maturity", False, .AccruedInterest, 0, False, False, .CshMstAccruedValuation, "", tbCshTrn, RERCost, ParcelID)
                iCntGen = iCntGen + 1
                sPrevFund = .qFundCode
            End With
        Next
        r_sMesg = "100% Completed - " & CStr(iCntGen) & " Record processed during Cash Maturity"

        Return True
    End Function

#End Region
#Region "Check Front Position"
    ''' <summary>
    ''' Gate before the cycle proceeds. Product types are checked in the fixed order EQT, BND, CSH,
    ''' LNK, FWD, FRX, UTF, and the first type with unposted front-office records stops the check
    ''' with False and a count in r_sRtnErr.
    ''' </summary>
    Public Function CheckFrontAllPos(ByVal v_iCycle As Integer, ByVal bSkip As Boolean, ByRef r_sRtnMsg As String, ByRef r_sRtnErr As String) As Boolean
        Dim bAllPosted As Boolean = False

        'Check EQT
        Dim taChkRecCount As New DsProGenBoTableAdapters.CheckRecordCountTableAdapter
        taChkRecCount.Connection = RiskkCommon.GetConnection

        ' A nullable count: if the adapter leaves it as Nothing, the comparison with 0 yields
        ' Nothing, which If treats as False, so that product passes.
        Dim iChkRecCount As Integer?
        taChkRecCount.CheckAllFrontPos("EQT", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted EQT record(s)."
            Return False
        End If

        'Check BND
        taChkRecCount.CheckAllFrontPos("BND", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted BND record(s)."
            Return False
        End If

        'Check CSH
        taChkRecCount.CheckAllFrontPos("CSH", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted CSH record(s)."
            Return False
        End If

        taChkRecCount.CheckAllFrontPos("LNK", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted LNK record(s)."
            Return False
        End If

        'Check FWD
        taChkRecCount.CheckAllFrontPos("FWD", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted FWD record(s)."
            Return False
        End If

        'Check FRX
        taChkRecCount.CheckAllFrontPos("FRX", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted FRX record(s)."
            Return False
        End If

        taChkRecCount.CheckAllFrontPos("UTF", v_iCycle, iChkRecCount, g_CompanyID)

        If iChkRecCount > 0 Then
            r_sRtnErr = CStr(iChkRecCount) & " unposted UTF record(s)."
            Return False
        End If

        'auto settlement
        RTCMassAllocation(v_iCycle)
        ' Mass allocation has already run by this point. With AutoSettleAllProduct on, everything
        ' unsettled is settled for the business date, optionally back-dated, and the gate passes
        ' without counting unsettled records.
        If CBool(RiskkUtility.GetSetting(g_CompanyID, "AutoSettleAllProduct")) Then
            Dim obSettlement As New ClassSettlement
            Dim bBackDateAutoSettle As Boolean = CBool(RiskkUtility.GetSetting(g_CompanyID, "BackDateAutoSettle"))
            obSettlement.EODAutoSettlement(RiskkUtility.GetBoBizDate(v_iCycle, 0), bBackDateAutoSettle)

            r_sRtnMsg = "Auto-Settle Enabled - Unsettled record(s) automatically settled."
            Return True
        Else
            'Check All unsettle transaction
            taChkRecCount.CheckUnsettleRecord(RiskkUtility.GetBoBizDate(v_iCycle, 0), iChkRecCount, g_CompanyID)

            ' Without auto-settle, unsettled records block the cycle unless the caller passed
            ' bSkip. In that case it passes and the message reports how many were skipped.
            If iChkRecCount > 0 Then
                'user want to sikp the settlement then take all unsettlement coming one day holding
                'e.g E and for all position begin T+1 and E-1 when we have E
                If bSkip Then
                    r_sRtnMsg = "100% Completed. " & iChkRecCount.ToString & " unsettle record(s), User choose skip settlement."

                    Return True
                Else
                    r_sRtnErr = CStr(iChkRecCount) & " unsettled record(s)."
                    Return False


                End If
            Else
                r_sRtnMsg = "100% Completed."
                bAllPosted = True
                Return bAllPosted
            End If
        End If

    End Function
#End Region

#Region "Mass allocationon Manual input"
    ''' <summary>
    ''' Calls the adapter's RTCMassSettlement for the cycle under the current primary identity.
    ''' CheckFrontAllPos runs it once every posting check has passed.
    ''' </summary>
    Private Sub RTCMassAllocation(ByVal v_iCycle As Integer)
        Dim taEod As New DsProEqtBoTableAdapters.DBProcessTableAdapter
        taEod.Connection = RiskkCommon.GetConnection
        taEod.RTCMassSettlement(v_iCycle, RiskkUtility.GetPrimaryIdentity())
    End Sub
#End Region

#Region "Check Update sod and eod cycle"
    ''' <summary>
    ''' Returns 0 when the cycle has no row. In check mode it returns 1 when the script's sequence
    ''' is behind the current one, 2 when it is ahead, and 3 when they match. In update mode it
    ''' returns 3 after saving.
    ''' </summary>
    Public Function ChkUpdCycleSeq(ByVal v_iCycle As Integer, ByVal v_sScriptID As String, ByVal v_bUpd As Boolean, ByRef r_sMesg As String, Optional ByVal opt_bReval As Boolean = False) As Integer
        Dim iRtn, iChkSeq, iCurSeq As Integer

        Dim taCycle As New dsClSettingTableAdapters._aaDORDAVIOCycleSdfTableAdapter
        taCycle.Connection = RiskkCommon.GetConnection
        Dim tbCycle As New dsClSetting._aaDORDAVIOCycleSdfDataTable

        iRtn = 0

        ' iChkSeq is read back from GetSODEODCycle as the sequence position of v_sScriptID within
        ' the cycle.
        GetSODEODCycle(v_sScriptID, v_iCycle, iChkSeq, r_sMesg)
        tbCycle = taCycle.GetDataByqCycle(v_iCycle)
        If tbCycle.Rows.Count > 0 Then
            iCurSeq = tbCycle(0).CurSeq
            If v_bUpd Then
                ' Advances the cycle past the script, e.g. script sequence 4 sets CurSeq to 5. A
                ' reval run stores 4, leaving the cycle at the same step, and then marks REVAL
                ' through the setting service.
                tbCycle(0).CurSeq = iChkSeq + CInt(IIf(opt_bReval, 0, 1))
                taCycle.Update(tbCycle)
                Dim svSD As New SettingService
                '____________
                'skip the daily account balancing in the REVAL change
                If opt_bReval Then
                    svSD.UpdateSODEOD("REVAL", v_iCycle)
                End If
            Else
                ' Check mode compares against GetCurSeq rather than the CurSeq value just read
                ' from the row.
                iCurSeq = GetCurSeq(v_iCycle)
                ' Example with current sequence 5: script 3 returns 1 with an empty message,
                ' script 7 returns 2 with "Current Is 5", and script 5 falls through to 3.
                If iChkSeq < iCurSeq Then
                    iRtn = 1
                    r_sMesg = "100% Completed"
                    r_sMesg = ""
                    Return iRtn
                ElseIf iChkSeq > iCurSeq Then
                    iRtn = 2
                    r_sMesg = "Sequence Jump Queue, Current Is " & iCurSeq

                    Return iRtn
                End If
            End If
            iRtn = 3
        End If
        Return iRtn
    End Function
#End Region
End Class
End Namespace
