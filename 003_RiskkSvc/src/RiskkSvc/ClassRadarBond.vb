' Captures, edits and back-dates bond trades for funds, and loads bond security master data from a
' spreadsheet. AddFOBond turns an allocation grid into front-office position rows, breach approval
' rows and instruction rows; it fills trade fields through BndFoChangeableField and saves all four
' tables in one TransactionScope. BndBackDatedTrans builds a one-row grid with
' BondDataTablewithLimit and passes it to SaveBackDatedTrans, which posts an event, an optional
' settlement and a roll for each row through ClassBond and ClassSettlement. UpdateFoBnd re-applies
' edited fields to stored rows and closes their linked instructions. ImportBndSecFrmBloombergTxt
' reads a workbook and commits bond, security and issuer rows one spreadsheet row at a time. Grids
' passed between these methods must carry the columns that BondDataTablewithLimit adds.
Imports RiskkSvc.dsProBndFo
Imports RiskkSvc.dsProBndFoTableAdapters
Imports RiskkSvc.dsSDFBondTableAdapters
Imports RiskkSvc.dsSDFCPTableAdapters
Imports RiskkSvc.dsSDFTranTableAdapters
Imports System.Transactions
Imports System.ServiceModel
Imports System.Net.Mail
Imports RiskkSvc.dsProGenBoTableAdapters
Imports RiskkSvc.DsProGenFoTableAdapters
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel

Namespace RiskkSvc
''' <summary>
''' Keeps no state between calls except the company ID copied at construction and one ClassSODEOD
''' used for end-of-day entry checks. Each public method creates its own table adapters and
''' connections.
''' </summary>
Public Class ClassRadarBond

    ''' <summary>
    ''' Copied once from g_CompanyID when the instance is created. Every RiskkRunNo call here uses
    ''' this copy, while the WholeSaleFlag lookups read g_CompanyID directly.
    ''' </summary>
    Private sCompanyID As String = g_CompanyID
    ''' <summary>
    ''' Shared by AddFOBond, UpdateFoBnd and UploadFOBond for their ChkEodEnt gate.
    ''' SaveBackDatedTrans creates its own ClassSODEOD instead.
    ''' </summary>
    Dim clsSODEOD As New ClassSODEOD

    ''' <summary>
    ''' Win32 call used after Excel shuts down. It maps the Excel window handle to its process ID so
    ''' that the process can be killed.
    ''' </summary>
    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer

#Region "Capture Buy Trade"

    ''' <summary>
    ''' Each grid row with a nonzero AllocateUnit becomes one FoBndPositionTrn row and possibly one
    ''' breach approval/detail pair and one instruction row. Nothing is written to the database
    ''' until every row has been built, so a thrown end-of-day check or conversion error leaves no
    ''' new position rows behind. The returned table holds the new rows with their generated trade
    ''' IDs and breach IDs. The grid needs qFundCode, AllocateUnit, ExchangeRate, qInvType, UpFlag
    ''' and, for orders, InstructionID and qRepID.
    ''' </summary>
    Public Function AddFOBond _
    (ByVal v_DTdataGrid As DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer,
     ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date,
     ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double,
     ByVal v_dYield As Double, ByVal v_sCPCode As String, _
     ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, _
     ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date,
     ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date,
     ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sPriceType As String,
     ByVal v_sRemark As String, ByVal v_sDealerName As String, _
     Optional ByVal ov_bOrder As Boolean = False, _
     Optional ByVal ov_sRepID As String = "N/A") As dsProBndFo.FoBndPositionTrnDataTable

        ' Each adapter gets its own connection here. The position, instruction and breach tables
        ' are only saved at the end, inside a single TransactionScope.
        Dim taFoBndPosition As New FoBndPositionTrnTableAdapter
        taFoBndPosition.Connection = FendarenCommon.GetConnection
        Dim taFoInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        taFoInstruction.Connection = FendarenCommon.GetConnection
        Dim taBreachApr As New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter
        taBreachApr.Connection = FendarenCommon.GetConnection
        Dim taBreachDetail As New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter
        taBreachDetail.Connection = FendarenCommon.GetConnection
        Dim DTBreachApr As New DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        Dim DTBreachDetail As New DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        Dim DTFoBnd As New dsProBndFo.FoBndPositionTrnDataTable
        Dim DTFoInstruction As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable
        Dim DTFoInstructionExist As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
        Dim DRFoBnd As dsProBndFo.FoBndPositionTrnRow
        Dim DRFoInstruction As DsProGenFo.FoDORDAVIOInstructionTrnRow
        Dim DRApr As DsProRskMo._FoDORDAVIOBreachAprTrnRow
        Dim DRDetail As DsProRskMo._FoDORDAVIOBreachDetailTrnRow
        Dim TranScope As TransactionScope
        Dim intDateDiff As Integer
        Dim strBuySell As String
        Dim clsLimit As New FendarenLimitEngine
        Dim sMsg As String = ""
        Dim sRunNo As String = ""
        Dim iEodCycle As Integer
        Dim sErrMsg As String = ""

        'gen run No 
        sRunNo = FendarenUtility.RiskkRunNo(sCompanyID, "PCL")

        ' All rows created in one call share the same PCL run number as ParID, which ties a
        ' multi-fund allocation together.
        For i As Integer = 0 To v_DTdataGrid.Rows.Count - 1
            sMsg = ""
            ' The close cycle is looked up per fund and stock. For front-office captures the first
            ' fund whose cycle fails ChkEodEnt throws, which abandons the whole batch because
            ' nothing has been saved yet.
            iEodCycle = FendarenUtility.GetCloseCycle(v_DTdataGrid(i).Item("qFundCode").ToString, v_sStockCode)
            If v_bFrontOffice = True Then
                If clsSODEOD.ChkEodEnt(iEodCycle, sErrMsg) = False Then
                    Throw New Exception(sErrMsg)
                End If
            End If
            ' Rows whose allocation is zero are skipped entirely. A negative allocation still
            ' passes this test.
            If CDec(v_DTdataGrid.Rows(i).Item("AllocateUnit")) <> 0 Then 'allocate unit not 0 only will insert

                ' Breach rows are created for every allocation but only added to their tables when
                ' the Uploaded flag below asks for a breach.
                DRFoBnd = DTFoBnd.NewFoBndPositionTrnRow
                DRApr = DTBreachApr.New_FoDORDAVIOBreachAprTrnRow
                DRDetail = DTBreachDetail.New_FoDORDAVIOBreachDetailTrnRow

                With DRFoBnd
                    .qTrnCode = v_sTran
                    ' Each fund's row gets its own BND run number, even when several funds share
                    ' one trade.
                    .qBndTrnID = FendarenUtility.RiskkRunNo(sCompanyID, "BND")

                    ' Trade codes ending in S are sells, which link to the buy lot named in the
                    ' grid's qMasterID. Buys link according to the fund's BondProcess setting.
                    If Microsoft.VisualBasic.Right(.qTrnCode, 1) = "S" Then
                        .BndBuyTrnID = v_DTdataGrid.Rows(i).Item("qMasterID").ToString
                    Else
                        ' When BondProcess is 1, every buy of a stock by a fund shares one lot
                        ' key. For example, fund F01 buying ABC gets BndBuyTrnID "F01*ABC".
                        ' Otherwise the buy is its own lot, keyed by its own qBndTrnID.
                        If CInt(GetDesc("BondProcess", "aaDORDAVIOFundSdf", "qFundCode", v_DTdataGrid.Rows(i).Item("qFundCode").ToString, "")) = 1 Then 'Make into lot
                            .BndBuyTrnID = v_DTdataGrid.Rows(i).Item("qFundCode").ToString & "*" & v_sStockCode
                        Else
                            .BndBuyTrnID = .qBndTrnID
                        End If
                    End If

                    .qFundCode = v_DTdataGrid.Rows(i).Item("qFundCode").ToString
                    .qStockCode = v_sStockCode
                    .Coupon = v_dCoupon
                    .MaturityDate = v_dtMaturityDate

                    ' Order fields start at zero. BndFoChangeableField overwrites them only when
                    ' ov_bOrder is True, so non-order rows keep the zeros.
                    .SettleGroup = ""
                    .ParID = sRunNo
                    .OrderUnitFaceValue = 0
                    .OrderPriceMin = 0
                    .OrderPriceMax = 0
                    .OrderWSPrice = 0
                    .OrderWSYield = 0
                    .OrderYield = 0

                    ' Sets signed amounts, prices, dates, custodian and Uploaded from the grid
                    ' row. It must run before the breach step, which reads .Uploaded, .TradeDate,
                    ' .Price, .FaceValue and .Proceed as set here.
                    Call BndFoChangeableField(DRFoBnd, v_DTdataGrid.Rows(i), v_sStockCode, v_sSettCurr, v_iFrequency, v_dtTradeDate, v_dtValueDate, v_sCPCode, v_dYield, v_dPrice, v_dMaxPrice, v_dtLCD, v_dtNCD, v_iTranMethod, CDbl(v_DTdataGrid.Rows(i).Item("ExchangeRate")), v_dWSPrice, v_iCrossTrade, ov_bOrder, v_sRemark, v_sDealerName)

                    ' Orders get a BOR run number and take the grid's InstructionID. Non-orders
                    ' store N/A in both fields.
                    If ov_bOrder Then
                        .qBndOrderID = FendarenUtility.RiskkRunNo(sCompanyID, "BOR")
                        .qInstructionID = v_DTdataGrid.Rows(i).Item("InstructionID").ToString
                    Else
                        .qBndOrderID = "N/A"
                        .qInstructionID = "N/A"
                    End If

                    .OrderPriceType = v_sPriceType
                    .ErrDesc = ""
                    .LIFOID = ""
                    .GainLoss = 0
                    .qOrderBreachID = ""
                    .OmgeoFlag = "MF"
                    .qInvType = v_DTdataGrid.Rows(i).Item("qInvType").ToString
                    ' Requires a WCF call with a security context, because
                    ' ServiceSecurityContext.Current is Nothing outside one.
                    .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .DealerKeyInDate = FendarenUtility.G_dtSysNow
                    .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    .KeyInDate = FendarenUtility.G_dtSysNow

                    ' The row is added before the breach step. The With block keeps editing the
                    ' same row object, so the qOrderBreachID assigned later still reaches the
                    ' table.
                    DTFoBnd.Rows.Add(DRFoBnd)

                    ' Bellow for Breach
                    If Right(v_sTran, 1) = "P" Then
                        ' A trade code ending in P is sent to the limit engine as side B; every
                        ' other code is sent as S.
                        strBuySell = "B"
                    Else
                        strBuySell = "S"
                    End If
                    ' Settlement lag in whole days. For example, trade date 2 Jan and value date 5
                    ' Jan give 3.
                    intDateDiff = DateDiff(DateInterval.Day, .TradeDate, .ValueDate)
                    ' Uploaded AB or BB creates an allocation-level (ALO) breach based on
                    ' FaceValue. OB creates an order-level (ORD) breach based on
                    ' OrderUnitFaceValue, which is zero unless ov_bOrder set it. Proceed is passed
                    ' as an absolute value because its sign depends on the side. Any other flag
                    ' creates no breach, so sMsg stays empty.
                    If .Uploaded = "AB" Or .Uploaded = "BB" Then
                        sMsg = clsLimit.CreateBreachAppTrn(DRApr, DRDetail, .TradeDate, .qFundCode, .qStockCode, "BND", "ALO", .Price, .ExchgRateSF, .FaceValue, "", Convert.ToDouble(Math.Abs(.Proceed)), strBuySell, intDateDiff, "A", "P")
                        DTBreachApr.Rows.Add(DRApr)
                        DTBreachDetail.Rows.Add(DRDetail)
                    ElseIf .Uploaded = "OB" Then
                        sMsg = clsLimit.CreateBreachAppTrn(DRApr, DRDetail, .TradeDate, .qFundCode, .qStockCode, "BND", "ORD", .Price, .ExchgRateSF, .OrderUnitFaceValue, "", Convert.ToDouble(Math.Abs(.Proceed)), strBuySell, intDateDiff, "A", "P")
                        DTBreachApr.Rows.Add(DRApr)
                        DTBreachDetail.Rows.Add(DRDetail)
                    End If
                    ' The string returned by CreateBreachAppTrn is kept as the row's breach ID. If
                    ' no breach was created it is blank, because sMsg is reset for each grid row.
                    .qOrderBreachID = sMsg

                    ' For orders, an instruction row is inserted only when none exists with that
                    ' ID. Existing instructions are reset to IN_QUEUE and saved at once through
                    ' taFoInstruction.Update, outside the TransactionScope below, so that reset
                    ' persists even if the batch save later fails.
                    If ov_bOrder Then
                        DTFoInstructionExist = taFoInstruction.GetDataByID(v_DTdataGrid.Rows(i).Item("InstructionID").ToString)
                        If DTFoInstructionExist.Rows.Count < 1 Then
                            DRFoInstruction = DTFoInstruction.NewFoDORDAVIOInstructionTrnRow
                            ' BNDInstruction copies dates, codes, unit and price from DRFoBnd. It
                            ' therefore has to run after BndFoChangeableField has filled the order
                            ' fields.
                            Call BNDInstruction(DRFoInstruction, DRFoBnd, v_DTdataGrid.Rows(i).Item("qRepID").ToString, v_sRemark)
                            DTFoInstruction.Rows.Add(DRFoInstruction)
                        Else
                            For Each DR As DsProGenFo.FoDORDAVIOInstructionTrnRow In DTFoInstructionExist
                                DR.Status = "IN_QUEUE"
                            Next
                            taFoInstruction.Update(DTFoInstructionExist)
                        End If
                    End If
                End With

            End If 'allocate unit not 0

        Next

        ' All four tables are saved in one scope. If any Update throws, Complete is never reached
        ' and disposing the scope rolls back the whole batch.
        TranScope = New TransactionScope
        Using TranScope
            taFoBndPosition.Update(DTFoBnd)
            taFoInstruction.Update(DTFoInstruction)
            taBreachApr.Update(DTBreachApr)
            taBreachDetail.Update(DTBreachDetail)
            TranScope.Complete()
        End Using

        ' The caller gets the in-memory rows, including the generated qBndTrnID, BndBuyTrnID and
        ' qOrderBreachID values.
        Return DTFoBnd

    End Function

    ''' <summary>
    ''' Shared by AddFOBond for new rows and UpdateFoBnd for stored rows. Everything set here is
    ''' overwritten on every update, while IDs, order IDs and key-in fields are not touched. Signs
    ''' depend on the trade code, which must already be set. For a sell ending in S, FaceValue,
    ''' BookValue, AccInt, Cost and WSProfit become negative and Proceed and WSSettledValue keep the
    ''' grid's sign; buys are the reverse. The grid row must hold UpFlag, AllocateUnit, MarketValue,
    ''' AccruedInt, WSProfit, Proceed, WSSettledValue, OtherFees, qFundCode and qInvType.
    ''' </summary>
    Public Sub BndFoChangeableField _
    (ByRef r_DRBndFo As dsProBndFo.FoBndPositionTrnRow, ByVal v_DRData As System.Data.DataRow,
      ByVal v_sStockCode As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, _
      ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, _
      ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, _
      ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, _
      ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, _
      ByVal v_bOrder As Boolean, ByVal v_sRemark As String, ByVal v_sDealer As String)

        ' The setting is read on every call. When it is true, the client price and yield come from
        ' the grid row rather than from the arguments.
        Dim bIsWholeSale As Boolean = CBool(FendarenUtility.GetSetting(g_CompanyID, "WholeSaleFlag"))
        Dim sDefCustodian As String
        Dim sFundCustodian As String

        ' IIf evaluates both branches, so PricetoClient and YieldtoClient must convert to Double
        ' even when the wholesale flag is off.
        Dim dPriceToClient As Double = IIf(bIsWholeSale, CDbl(v_DRData("PricetoClient")), v_dPrice)
        Dim dYieldToClient As Double = IIf(bIsWholeSale, CDbl(v_DRData("YieldtoClient")), v_dYield)

        With r_DRBndFo

            ' UpFlag only exists when BondDataTablewithLimit ran with ov_bLimit True. UpdateFoBnd
            ' resets Uploaded to F after this call.
            .Uploaded = v_DRData("UpFlag").ToString

            ' For example, a grid row with AllocateUnit 1,000,000, MarketValue 990,000 and Proceed
            ' 1,000,500 stored as a sell gives FaceValue -1,000,000, BookValue -990,000 and
            ' Proceed 1,000,500. As a buy it gives FaceValue 1,000,000 and Proceed -1,000,500.
            If Right(.qTrnCode, 1) = "S" Then
                .FaceValue = CDec(v_DRData("AllocateUnit")) * -1
                If v_bOrder Then
                    .OrderUnitFaceValue = CDec(v_DRData("AllocateUnit")) * -1
                End If
                .BookValue = CDec(v_DRData("MarketValue")) * -1
                .AccInt = CDec(v_DRData("AccruedInt")) * -1
                .Cost = CDec(v_DRData("MarketValue")) * -1
                .WSProfit = CDec(v_DRData("WSProfit")) * -1
                .Proceed = CDec(v_DRData("Proceed"))
                .WSSettledValue = CDec(v_DRData("WSSettledValue"))
            Else
                .FaceValue = CDec(v_DRData("AllocateUnit"))
                If v_bOrder Then
                    .OrderUnitFaceValue = CDec(v_DRData("AllocateUnit"))
                End If
                .BookValue = CDec(v_DRData("MarketValue"))
                .AccInt = CDec(v_DRData("AccruedInt"))
                .Cost = CDec(v_DRData("MarketValue"))
                .WSProfit = CDec(v_DRData("WSProfit"))
                .Proceed = CDec(v_DRData("Proceed")) * -1
                .WSSettledValue = CDec(v_DRData("WSSettledValue")) * -1
            End If

            .OtherFees = CDec(v_DRData("OtherFees"))
            .SettCurrency = v_sSettCurr
            .Frequency = CStr(v_iFrequency)
            .TradeDate = v_dtTradeDate
            .ValueDate = v_dtValueDate
            .PayDate = v_dtValueDate
            .qCPCode = v_sCPCode
            ' Yield is kept to 8 places and price to 9, rounding halves away from zero. For
            ' example, 99.1234567895 becomes 99.123456790.
            .Yield = Math.Round(dYieldToClient, 8, MidpointRounding.AwayFromZero) 'yield to client
            .Price = Math.Round(dPriceToClient, 9, MidpointRounding.AwayFromZero) ' Price to client

            ' Only order rows get these fields. The minimum price is the client price, the maximum
            ' comes from v_dMaxPrice, OrderWSYield is the original yield argument and OrderYield
            ' is the client yield.
            If v_bOrder Then
                .OrderPriceMin = Math.Round(dPriceToClient, 9, MidpointRounding.AwayFromZero) 'Price to client
                .OrderPriceMax = Math.Round(v_dMaxPrice, 9, MidpointRounding.AwayFromZero)
                .OrderWSPrice = Math.Round(v_dWSPrice, 9, MidpointRounding.AwayFromZero)
                .OrderWSYield = Math.Round(v_dYield, 8, MidpointRounding.AwayFromZero) 'Order yield original stock yield
                .OrderYield = Math.Round(dYieldToClient, 8, MidpointRounding.AwayFromZero) 'yield to client
            End If

            ' The wholesale price and yield always come from the arguments and never from the
            ' grid. In wholesale mode Price/Yield and WSPrice/WSYield can therefore differ.
            .WSPrice = Math.Round(v_dWSPrice, 9, MidpointRounding.AwayFromZero)
            .WSYield = Math.Round(v_dYield, 8, MidpointRounding.AwayFromZero)
            .LCD = v_dtLCD
            .NCD = v_dtNCD

            ' The custodian is chosen by the country of the settlement currency. The currency
            ' gives a country, and the fund's custodian for that country is looked up. A result of
            ' "0" is treated as no match and falls back to the fund's default qCPCode. Quotes are
            ' doubled because the values go into SQL filter text.
            sFundCustodian = GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", v_sSettCurr, "")
            sDefCustodian = GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_DRData("qFundCode").ToString, " AND qCountryID ='" & Replace(sFundCustodian, "'", "''") & "'")

            .CustodianCode = IIf(sDefCustodian = "0", GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_DRData("qFundCode").ToString, "").ToString, sDefCustodian).ToString

            ' Get fund Custodian Fee
            .CustodianFee = CDec(GetDesc("TranFee", "aaDORDAVIOCustodianSdf", "qFundCode", v_DRData("qFundCode").ToString, " AND qCountryID ='" & Replace(sFundCustodian, "'", "''") & "' AND qCPCode = '" & Replace(sDefCustodian, "'", "''") & "'"))
            ' ExchgRateSF comes from the caller. AddFOBond passes the grid's ExchangeRate and
            ' UpdateFoBnd passes the stored ExchgRateSF.
            .qTranMethod = v_iTranMethod
            .ExchgRateSF = v_dExchgRate

            ''''' For WholeSale'''''

            .CrossTrade = v_iCrossTrade
            ' Remarks and dealer name are replaced on every update, not only on capture.
            .Remarks = v_sRemark
            .CPDealerName = v_sDealer

            ''''' For WholeSale'''''

            .qInvType = v_DRData("qInvType").ToString
        End With
    End Sub

    ''' <summary>
    ''' Single-fund wrapper around SaveBackDatedTrans. It builds a one-row grid in the shape that
    ''' SaveBackDatedTrans reads and posts it with the given trade-level values.
    ''' </summary>
    Public Sub BndBackDatedTrans _
    (ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sBndBuyTrnID As String,
     ByVal v_dMarketValue As Double, ByVal v_dProceed As Double, ByVal v_dUnit As Double,
     ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String,
     ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date,
     ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double,
     ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String,
     ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double,
     ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double,
     ByVal v_dWSYield As Double, ByVal v_dWSSettledValue As Double,
     ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String,
     ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String,
     Optional ByVal ov_EventTrxID As String = "",
     Optional ByVal ov_bUpdateFoStatus As Boolean = False)

        Using DT As New DataTable
            Dim bIsWholeSale As Boolean = CBool(FendarenUtility.GetSetting(g_CompanyID, "WholeSaleFlag"))

            DT.TableName = "DTTransaction"

            ' Because ov_bLimit is False, only the base columns are added and no UpFlag, veto,
            ' limit or NAV columns exist. The range 0 and action "A" have no effect here.
            BondDataTablewithLimit(DT, v_sStockCode, v_sTranCode, 0, v_dtTradeDate, "A", False, False)

            ' PricetoClient and YieldtoClient are set to the same v_dPrice and v_dYield that are
            ' passed as arguments. The wholesale and non-wholesale paths in SaveBackDatedTrans
            ' therefore post the same price and yield.
            Dim DR As DataRow = DT.NewRow
            DR("qFundCode") = v_sFundCode
            DR("AllocateUnit") = v_dUnit
            DR("Proceed") = v_dProceed
            DR("MarketValue") = v_dMarketValue
            DR("AccruedInt") = v_dAccruedInt
            DR("Adjustment") = 0
            DR("BndBuyTrnID") = v_sBndBuyTrnID
            DR("ParcID") = v_sParcID
            DR("ExchangeRate") = v_dExchgRate
            DR("WSProfit") = v_dWSProfit
            DR("WSSettledValue") = v_dWSSettledValue
            DR("OtherFees") = v_dOtherFees
            DR("PricetoClient") = v_dPrice
            DR("YieldtoClient") = v_dYield
            DR("qInvType") = v_sInvtType
            DT.Rows.Add(DR)

            ' The grid is disposed when the Using block ends, after the save. SaveBackDatedTrans
            ' also rewrites Proceed signs in it.
            SaveBackDatedTrans(DT, v_sStockCode, v_sTranCode, v_dtTradeDate, v_dtValueDate, v_dtAccDate,
                               v_dYield, v_sCPCode, v_dPrice, v_iCrossTrade, v_iTranMethod, v_sRemarks,
                               v_dWSPrice, v_dWSYield, v_dtLCD, v_dtNCD, v_sInstructionID, v_dtMaturityDate,
                               ov_EventTrxID, ov_bUpdateFoStatus)
        End Using

    End Sub

    ''' <summary>
    ''' For each grid row this posts a bond event through BondEVT, normalises the row's Proceed
    ''' sign, may auto-settle, may mark a front-office row BT and finally rolls the lot from
    ''' v_dtAccDate. No transaction spans the loop, so rows already processed stay written if a
    ''' later row throws. The caller's table is modified in place.
    ''' </summary>
    Public Sub SaveBackDatedTrans(ByVal v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTran As String,
                              ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date,
                              ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double,
                              ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer,
                              ByVal v_sRemarks As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double,
                              ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_sInstructionID As String,
                              ByVal v_dtMaturityDate As Date, Optional ByVal ov_sEventTrxID As String = "",
                              Optional ByVal ov_bUpdateFoStatus As Boolean = False)

        ' The stock currency is read once for all rows. It drives the custodian country and is the
        ' currency posted with each event.
        Dim sStockCurr As String = GetStockCurrency(v_sStockCode)
        Dim dProfCost As Double
        Dim dPrice As Double
        Dim dYield As Double
        Dim sCustCode As String
        Dim sBndBuyTrnID As String
        Dim sBndTrnID As String
        Dim sRunNo As String
        Dim sFundCurr As String
        Dim iCloseCycle As Integer
        Dim sCustCountryID As String

        Dim bIsWholeSale As Boolean = CBool(FendarenUtility.GetSetting(g_CompanyID, "WholeSaleFlag"))

        Dim clsBond As New ClassBond
        Dim clsSOD As New ClassSODEOD
        Dim clsSettlement As New ClassSettlement

        'gen run No 
        sRunNo = FendarenUtility.RiskkRunNo(sCompanyID, "PCL")

        ' Each row is processed independently. The order of rows matters only for how sRunNo
        ' carries over between them.
        For t As Integer = 0 To v_DT.Rows.Count - 1

            ' In wholesale mode each row's PricetoClient and YieldtoClient replace v_dPrice and
            ' v_dYield. IIf evaluates both branches, so those columns must always hold numbers.
            dPrice = IIf(bIsWholeSale, CDbl(v_DT(t).Item("PricetoClient")), v_dPrice)
            dYield = IIf(bIsWholeSale, CDbl(v_DT(t).Item("YieldtoClient")), v_dYield)

            iCloseCycle = GetCloseCycle(v_DT(t).Item("qFundCode").ToString, v_sStockCode)

            Dim iBondProcess As Integer = CInt(GetDesc("BondProcess", "aaDORDAVIOFundSdf", "qFundCode", v_DT(t).Item("qFundCode").ToString, ""))

            ' A supplied ov_sEventTrxID becomes the event's trade ID instead of a new BND run
            ' number. The same ID keys the FoBndPositionTrn update further down.
            If ov_sEventTrxID <> "" Then
                sBndTrnID = ov_sEventTrxID
            Else
                sBndTrnID = FendarenUtility.RiskkRunNo(sCompanyID, "BND")
            End If
            ' A non-empty ParcID replaces the run number. Because sRunNo itself is overwritten, a
            ' later row with an empty ParcID reuses the last non-empty ParcID rather than the run
            ' number generated above.
            sRunNo = IIf(CStr(v_DT(t).Item("ParcID")) = "", sRunNo, v_DT(t).Item("ParcID").ToString).ToString

            ' Same lot rule as AddFOBond. With BondProcess 1 the lot is "fund*stock". Otherwise
            ' the row's BndBuyTrnID is used, or the trade's own ID when that is empty.
            If iBondProcess = 1 Then 'Make into lot
                sBndBuyTrnID = String.Format("{0}*{1}", v_DT(t).Item("qFundCode"), v_sStockCode)
            Else
                sBndBuyTrnID = IIf(CStr(v_DT(t).Item("BndBuyTrnID")) = "", sBndTrnID, CStr(v_DT(t).Item("BndBuyTrnID"))).ToString
            End If

            ' Unlike BndFoChangeableField, the custodian country here comes from the stock
            ' currency rather than a settlement currency. The same "0" fallback to the fund's
            ' default qCPCode applies.
            sCustCountryID = GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", sStockCurr, "")
            sCustCode = IIf(GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_DT(t).Item("qFundCode").ToString, " AND qCountryID ='" & Replace(sCustCountryID, "'", "''") & "'") = "0", GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_DT(t).Item("qFundCode").ToString, "").ToString, GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_DT(t).Item("qFundCode").ToString, " AND qCountryID ='" & Replace(sCustCountryID, "'", "''") & "'")).ToString

            ' The custodian's TranFee for that country and custodian is passed to BondEVT as
            ' dProfCost.
            dProfCost = CDec(GetDesc("TranFee", "aaDORDAVIOCustodianSdf", "qFundCode", v_DT(t).Item("qFundCode").ToString, " AND qCountryID ='" & Replace(sCustCountryID, "'", "''") & "' AND qCPCode = '" & Replace(sCustCode, "'", "''") & "'"))

            sFundCurr = GetFundCurrency(v_DT(t).Item("qFundCode").ToString)

            ' BondEVT receives the Proceed value twice, with the sign the caller supplied, because
            ' this call comes before the sign normalisation below. The maturity date is passed as
            ' a short date string in the server's culture format, and the caller's WCF identity is
            ' recorded as the user.
            clsBond.BondEVT(sBndBuyTrnID, "", v_DT(t).Item("qFundCode").ToString, v_sStockCode, v_dtTradeDate, v_sTran,
                            sBndTrnID, CDec(v_DT(t).Item("AllocateUnit")), CDec(v_DT(t).Item("MarketValue")), dPrice,
                            dYield, CDec(v_DT(t).Item("Proceed")), CDec(v_DT(t).Item("Proceed")), CDec(v_DT(t).Item("AccruedInt")),
                            v_dtTradeDate, v_dtValueDate, v_dtAccDate, sStockCurr, sRunNo, dProfCost, sCustCode, v_iTranMethod,
                            FendarenUtility.G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name, v_iCrossTrade, v_sCPCode, v_sRemarks, v_dtLCD, v_dtNCD,
                            v_DT(t).Item("ExchangeRate"), v_dWSPrice, v_dWSYield, CDec(v_DT(t).Item("WSProfit")),
                            CDec(v_DT(t).Item("WSSettledValue")), CDec(v_DT(t).Item("OtherFees")), v_DT(t).Item("qInvType").ToString,
                            v_dtMaturityDate.ToShortDateString, False, "")

            ' After posting, purchases get a negative Proceed and sales a positive one. For
            ' example, 500 or -500 on a code ending in P both become -500. Codes ending in
            ' anything else keep their sign.
            If Right(v_sTran, 1).ToUpper = "P" Then
                v_DT(t).Item("Proceed") = Math.Abs(CDec(v_DT(t).Item("Proceed"))) * -1
            ElseIf Right(v_sTran, 1).ToUpper = "S" Then
                v_DT(t).Item("Proceed") = Math.Abs(CDec(v_DT(t).Item("Proceed")))
            End If

            'Below is for settlement
            If v_sTran.ToUpper <> "BJ" And v_sTran.ToUpper <> "BK" Then
                ' Codes BJ and BK never settle here. Other codes settle automatically only when
                ' the value date is earlier than the back-office business date returned by
                ' GetBoBizDate for the fund's close cycle; a value date on or after that date
                ' leaves settlement for later.
                If v_dtValueDate < GetBoBizDate(iCloseCycle, 0) Then
                    'create settlement
                    clsSettlement.AutoSettle(sBndTrnID, CDec(v_DT(t).Item("Proceed")), 0, True, v_dtValueDate, "DDT", "", "Back Office Auto Settlement", False)
                End If
            End If

            ' Marks the front-office row whose qBndTrnID equals ov_sEventTrxID as Uploaded BT. The
            ' same update repeats for every grid row, and only ov_sEventTrxID identifies the
            ' target.
            If ov_bUpdateFoStatus Then
                Dim taFo As New pBondTransactionsDynamicTableAdapter
                taFo.Connection = FendarenCommon.GetConnection
                taFo.UpdateDatabypassingparameters(
                    "FoBndPositionTrn", "Uploaded", "'BT'", "qBndTrnID = '" & Replace(ov_sEventTrxID, "'", "''") & "'")
            End If

            ' Runs for every row, including rows that were not settled, rolling the lot forward
            ' from the accounting date.
            clsBond.RollBond(v_dtAccDate, "", v_DT(t).Item("qFundCode").ToString, v_sStockCode, sBndBuyTrnID, True)
        Next
    End Sub

    ''' <summary>
    ''' Fills an instruction row from a position row. The side is BUY when the trade code ends in P
    ''' and SELL otherwise. Unit and price come from OrderUnitFaceValue and OrderPriceMin, which are
    ''' only nonzero for order captures. New instructions start PENDING for email and IN_QUEUE for
    ''' status, with cancellation and execution fields set to 1-Jan-3000 and N/A rather than left
    ''' empty.
    ''' </summary>
    Private Sub BNDInstruction(ByRef DR As DsProGenFo.FoDORDAVIOInstructionTrnRow, ByVal DRFoBnd As dsProBndFo.FoBndPositionTrnRow, ByVal v_sRepID As String, ByVal v_sRemark As String)

        With DR
            .TradeDate = DRFoBnd.TradeDate
            .SettleDate = DRFoBnd.ValueDate
            .qInstructionID = DRFoBnd.qInstructionID
            .qCPCode = DRFoBnd.qCPCode
            .qFundCode = DRFoBnd.qFundCode
            .qProductType = "BND"
            .qRepresentativeID = v_sRepID
            .qStockCode = DRFoBnd.qStockCode
            .qTrnCode = IIf(Microsoft.VisualBasic.Right(DRFoBnd.qTrnCode, 1) = "P", "BUY", "SELL").ToString
            .Unit = DRFoBnd.OrderUnitFaceValue
            .Price = DRFoBnd.OrderPriceMin
            .Remark = v_sRemark

            .Email_Status = "PENDING"
            .Status = "IN_QUEUE"
            .PlacedVia = "N/A"
            .Created_TimeStamp = FendarenUtility.G_dtSysNow
            .Created_User = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .Cancelled_TimeStamp = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
            .Cancelled_User = "N/A"
            .Executed_TimeStamp = ValmeLor.ClassCommonLib.ConvertStrToDate("1-Jan-3000")
            .Executed_User = "N/A"

        End With

    End Sub

    ''' <summary>
    ''' Builds an HTML body of label/value lines joined with br tags, and a title of the form "rep -
    ''' stock - status". Names are looked up from the representative, security, counterparty, fund
    ''' and user tables. Amounts are formatted with N2 and labelled MYR whatever the bond's
    ''' currency, and the nominal value is shown as an absolute value.
    ''' </summary>
    Private Sub BNDInstructionEmail _
    (ByVal v_DRFoINS As DsProGenFo.FoDORDAVIOInstructionTrnRow, ByVal v_dtTradeDT As Date,
     ByVal v_dtSettDT As Date, ByVal v_dWSCost As Double, ByVal v_dCost As Double,
     ByVal v_sStatus As String, ByRef r_sBody As String, ByRef r_sTitle As String)

        Dim sRepName As String
        Dim sStockName As String
        Dim sDealerName As String

        Dim DRv As DsProGenFo.FoDORDAVIOInstructionTrnRow = v_DRFoINS

        ' The dealer name is the calling user's first and last name from _User, joined by a space.
        sRepName = GetDesc("RepresentativeName", "aaDORDAVIORepresentativeSdf", "qRepresentativeID", DRv.qRepresentativeID, "")
        sStockName = GetDesc("Description", "aaDORDAVIOSecuritySdf", "qStockCode", DRv.qStockCode, "")
        sDealerName = GetDesc("FirstName", "_User", "U_ID", ServiceSecurityContext.Current.PrimaryIdentity.Name, "") & " " & GetDesc("LastName", "_User", "U_ID", ServiceSecurityContext.Current.PrimaryIdentity.Name, "")

        r_sBody = "<br>" &
        "Dealer Name: " & sDealerName & "<br>" &
        "Trade Date: " & v_dtTradeDT & "<br>" &
        "Settlement Date: " & v_dtSettDT & "<br>" &
        "Counter Party Name: " & GetDesc("CPName", "aaDORDAVIOCounterPartySdf", "qCPCode", DRv.qCPCode, "") & "<br>" &
        "PCM Name: " & sRepName & "<br>" &
        "Client Name & b.e. code: " & GetDesc("FundName", "aaDORDAVIOFundSdf", "qFundCode", DRv.qFundCode, "") & " & " & DRv.qFundCode & "<br>" &
        "Deal No.: " & DRv.qInstructionID & "<br>" &
        "Transaction Type: " & DRv.qTrnCode & "<br>" &
        "Currency Type: " & GetDesc("StockCurrency", "aaDORDAVIOSecuritySdf", "qStockCode", DRv.qStockCode, "") & "<br>" &
        "Nominal value: " & Format(Math.Abs(DRv.Unit), "N2") & "<br>" &
        "Bond Name: " & sStockName & "<br>" &
        "ISIN No: " & DRv.qStockCode & "<br>" &
        "Cost to Us: MYR " & Format(v_dWSCost, "N2") & "<br>" &
        "Cost to Client: MYR " & Format(v_dCost, "N2") & "<br>" &
        "Status: " & v_sStatus & "<br>" &
        "Remarks: " & DRv.Remark

        r_sTitle = sRepName & " - " & sStockName & " - " & v_sStatus
    End Sub

#End Region

    ''' <summary>
    ''' Resets every instruction row with the given ID to IN_QUEUE and saves it. An empty ID does
    ''' nothing.
    ''' </summary>
    Private Sub ChgInstructionStatus(ByVal v_sInstructionID As String)
        Dim taFoInstruction As DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        Dim dtFoInstruction As DsProGenFo.FoDORDAVIOInstructionTrnDataTable

        If v_sInstructionID <> "" Then
            taFoInstruction = New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
            taFoInstruction.Connection = FendarenCommon.GetConnection
            dtFoInstruction = New DsProGenFo.FoDORDAVIOInstructionTrnDataTable

            dtFoInstruction = taFoInstruction.GetDataByID(v_sInstructionID)

            For Each drINS As DsProGenFo.FoDORDAVIOInstructionTrnRow In dtFoInstruction
                drINS.Status = "IN_QUEUE"
            Next

            taFoInstruction.Update(dtFoInstruction)
        End If
    End Sub

#Region "Update Trade"

    ''' <summary>
    ''' Applies edited trade fields to stored position rows, one grid row per stored trade. Every
    ''' row's close cycle is checked first. If any check fails, the method returns with ChkEodEnt's
    ''' message in r_sErrMsg and nothing is updated. After that, each row and its instruction are
    ''' saved separately with no enclosing transaction. The grid needs qBndTrnID, qFundCode,
    ''' qStockCode, ExchgRateSF, OmgeoFlag and every column BndFoChangeableField reads.
    ''' </summary>
    Public Sub UpdateFoBnd _
    (ByVal v_DTBnd As DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String,
     ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date,
     ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double,
     ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date,
     ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer,
     ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String,
     Optional ByVal ov_bOrder As Boolean = False)
        Dim taFoInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter
        taFoInstruction.Connection = FendarenCommon.GetConnection
        Dim dtFoAInstruction As New DsProGenFo.FoDORDAVIOInstructionTrnDataTable
        Dim oSDFCompliance As New SDFComplianceService
        Dim sSubject As String = ""
        Dim sBody As String = ""
        Dim iCloseCycle As Integer
        Dim dtCost As Double

        Using taBnd As New dsProBndFoTableAdapters.FoBndPositionTrnTableAdapter
            Dim dtBnd As New dsProBndFo.FoBndPositionTrnDataTable
            taBnd.Connection = FendarenCommon.GetConnection

            ' The full pre-check pass makes the update all-or-nothing with respect to end-of-day
            ' state, even though the saves themselves are not.
            For [iN] As Integer = 0 To v_DTBnd.Rows.Count - 1
                iCloseCycle = GetCloseCycle(v_DTBnd([iN]).Item("qFundCode").ToString, v_DTBnd([iN]).Item("qStockCode").ToString)
                If clsSODEOD.ChkEodEnt(iCloseCycle, r_sErrMsg) = False Then
                    Exit Sub
                End If
            Next

            For i As Integer = 0 To v_DTBnd.Rows.Count - 1

                ' Reloads the stored row by trade ID and uses index 0 directly, so the grid's
                ' qBndTrnID must exist in the table.
                dtBnd = taBnd.GetDataByBndTrnID(v_DTBnd(i).Item("qBndTrnID").ToString)
                Call BndFoChangeableField _
                    (dtBnd(0), v_DTBnd.Rows(i), v_sStock, v_sSettCurr, v_iFrequency,
                     v_dtTradeDate, v_dtValueDate, v_sCPCode, v_dYield, v_dPrice,
                     v_dMaxPrice, v_dtLCD, v_dtNCD, v_iTranMethod,
                     CDbl(v_DTBnd.Rows(i).Item("ExchgRateSF")), v_dWSPrice, v_iCrossTrade,
                     ov_bOrder, v_sRemark, v_sDealerName)
                ' Uploaded is forced to F after BndFoChangeableField has set it from UpFlag, and
                ' OmgeoFlag is copied from the grid.
                dtBnd(0).Uploaded = "F"
                Dim sOmgeoFlag As String = CStr(v_DTBnd.Rows(i).Item("OmgeoFlag"))
                dtBnd(0)("OmgeoFlag") = sOmgeoFlag
                taBnd.Update(dtBnd)

                ' Uses the stored qInstructionID. Only when an instruction is found does the
                ' method compose text, mark it DONE and reverse compliance approvals.
                dtFoAInstruction = taFoInstruction.GetDataByID(dtBnd(0).qInstructionID)
                If dtFoAInstruction.Rows.Count > 0 Then

                    For Each DRv As DsProGenFo.FoDORDAVIOInstructionTrnRow In dtFoAInstruction
                        With dtBnd(0)
                            ' Cost to us is FaceValue × WSPrice / 100 rounded to 2 places. For
                            ' example, face 1,000,000 at WSPrice 99.5 gives 995,000.00. It is
                            ' passed as an absolute value, with |Cost| as the client cost.
                            dtCost = Math.Round(Convert.ToDouble(.FaceValue * .WSPrice / 100), 2)
                        End With

                        Call BNDInstructionEmail(DRv, dtBnd(0).TradeDate, dtBnd(0).ValueDate, Math.Abs(dtCost), Convert.ToDouble(Math.Abs(dtBnd(0).Cost)), "Done", sSubject, sBody)
                    Next

                    ' DONE is set on the first returned instruction row, and the whole table is
                    ' saved.
                    dtFoAInstruction(0).Status = "DONE"

                    taFoInstruction.Update(dtFoAInstruction)

                    'do the reversal
                    oSDFCompliance.FoAAAAApprovalTrnReverseByEventTrxID(v_DTBnd(i).Item("qBndTrnID").ToString)
                End If

            Next

            ' The count covers every grid row, because reaching this line means none of them
            ' threw.
            r_sErrMsg = "Updated " & v_DTBnd.Rows.Count & " records"
        End Using

    End Sub

#End Region
#Region "Datatable Setup"
    ''' <summary>
    ''' Adds any missing base columns, with defaults, so that rows created later convert cleanly
    ''' through CDec and CDbl. Existing columns are kept, so the base part can run again on the same
    ''' table. When ov_bLimit is True, Veto through NAV are added without a Contains check and a
    ''' second Add of the same name throws, so call with ov_bLimit True at most once per table.
    ''' AssignVetoandLimit then fills them for the rows already present.
    ''' </summary>
    Public Sub BondDataTablewithLimit _
    (ByRef r_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String,
     ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String,
     Optional ByVal ov_bLimit As Boolean = True,
     Optional ByVal ov_bCrossTrade As Boolean = False)

        If Not r_DT.Columns.Contains("qFundCode") Then
            Dim DC As New DataColumn("qFundCode", GetType(String))
            DC.DefaultValue = ""
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("BndBuyTrnID") Then
            Dim DC As New DataColumn("BndBuyTrnID", GetType(String))
            DC.DefaultValue = ""
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("ParcID") Then
            Dim DC As New DataColumn("ParcID", GetType(String))
            DC.DefaultValue = ""
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("InstructionID") Then
            Dim DC As New DataColumn("InstructionID", GetType(String))
            DC.DefaultValue = ""
            r_DT.Columns.Add(DC)
        End If

        ' Decimal amount columns default to 0, so a row that never sets them still passes the CDec
        ' calls in BndFoChangeableField.
        If Not r_DT.Columns.Contains("AllocateUnit") Then
            Dim DC As New DataColumn("AllocateUnit", GetType(Decimal))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("Proceed") Then
            Dim DC As New DataColumn("Proceed", GetType(Decimal))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("MarketValue") Then
            Dim DC As New DataColumn("MarketValue", GetType(Decimal))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("AccruedInt") Then
            Dim DC As New DataColumn("AccruedInt", GetType(Decimal))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("Adjustment") Then
            Dim DC As New DataColumn("Adjustment", GetType(Decimal))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        ' ExchangeRate defaults to 1, so a row that is never priced converts amounts unchanged.
        If Not r_DT.Columns.Contains("ExchangeRate") Then
            Dim DC As New DataColumn("ExchangeRate", GetType(Double))
            DC.DefaultValue = 1
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("WSProfit") Then
            Dim DC As New DataColumn("WSProfit", GetType(Double))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("WSSettledValue") Then
            Dim DC As New DataColumn("WSSettledValue", GetType(Double))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("WSCost") Then
            Dim DC As New DataColumn("WSCost", GetType(Double))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("qRepID") Then
            Dim DC As New DataColumn("qRepID", GetType(String))
            DC.DefaultValue = ""
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("PricetoClient") Then
            Dim DC As New DataColumn("PricetoClient", GetType(Double))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("YieldtoClient") Then
            Dim DC As New DataColumn("YieldtoClient", GetType(Double))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        If Not r_DT.Columns.Contains("OtherFees") Then
            Dim DC As New DataColumn("OtherFees", GetType(Double))
            DC.DefaultValue = 0
            r_DT.Columns.Add(DC)
        End If

        ' Rows that don't set qInvType get FVOCI, which BndFoChangeableField copies to the
        ' position row.
        If Not r_DT.Columns.Contains("qInvType") Then
            Dim DC As New DataColumn("qInvType", GetType(String))
            DC.DefaultValue = "FVOCI"
            r_DT.Columns.Add(DC)
        End If

        ' UpFlag defaults to F. AddFOBond creates breaches only for the other flag values.
        If ov_bLimit = True Then
            If Not r_DT.Columns.Contains("UpFlag") Then
                Dim DC As New DataColumn("UpFlag", GetType(String))
                DC.DefaultValue = "F"
                r_DT.Columns.Add(DC)
            End If

            Dim DCVeto As New DataColumn("Veto", GetType(String))
            r_DT.Columns.Add(DCVeto)

            Dim DCVetoErr As New DataColumn("VetoErr", GetType(String))
            r_DT.Columns.Add(DCVetoErr)

            Dim DCMaxLimit As New DataColumn("MaxLimit", GetType(Decimal))
            r_DT.Columns.Add(DCMaxLimit)

            Dim DCMaxLimitAdj As New DataColumn("MaxLimitAdj", GetType(Decimal))
            DCMaxLimitAdj.DefaultValue = 0
            r_DT.Columns.Add(DCMaxLimitAdj)

            Dim DCLimitFlag As New DataColumn("LimitFlag", GetType(Boolean))
            r_DT.Columns.Add(DCLimitFlag)

            Dim DCThreshold As New DataColumn("Threshold", GetType(Decimal))
            r_DT.Columns.Add(DCThreshold)

            Dim DCNAV As New DataColumn("NAV", GetType(Decimal))
            r_DT.Columns.Add(DCNAV)

            ' Only rows that already exist get limits. Rows added afterwards keep DBNull in Veto,
            ' MaxLimit, LimitFlag, Threshold and NAV.
            AssignVetoandLimit(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtAccDate, v_sAction, ov_bCrossTrade)
        End If

    End Sub

    ''' <summary>
    ''' For each fund row this sets the fund-to-stock exchange rate at v_dtAccDate, the veto result
    ''' and message, the limit figures converted by that rate and the fund's NAV from TWRR history.
    ''' </summary>
    Public Sub AssignVetoandLimit _
    (ByRef r_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String,
     ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String,
     ByVal v_bCrossTrade As Boolean)

        Dim DR As DataRow
        Dim sVetoErr As String = ""
        Dim bLimit As Boolean
        Dim dLimit As Double
        Dim sFundCurr As String

        Dim sStockCurr As String

        sStockCurr = GetStockCurrency(v_sStockCode)
        Dim taTwrr As New dsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        Dim DtTwrr As New DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        taTwrr.Connection = FendarenCommon.GetConnection

        For I As Integer = 0 To r_DT.Rows.Count - 1

            DR = r_DT(I)
            ' Processing stops at the first row with a blank fund code, so rows after it are left
            ' without veto, limit or NAV values.
            If DR.Item("qFundcode").ToString = "" Then Exit For

            sVetoErr = ""

            sFundCurr = GetFundCurrency(DR.Item("qFundcode").ToString)
            ' A rate of 0 from GetExchgRate is replaced with 1, which keeps the divisions below
            ' from failing. For example, a MaxLimit of 2,000,000 at rate 4.0 gives MaxLimitAdj
            ' 500,000.
            DR.Item("ExchangeRate") = GetExchgRate(v_dtAccDate, sFundCurr, sStockCurr, 1, "T", 2, "", "", GetFundFxSource(DR("qFundCode").ToString))
            DR("ExchangeRate") = CDbl(IIf(CDbl(DR("ExchangeRate")) = 0, 1, CDbl(DR("ExchangeRate"))))

            DR.Item("Veto") = FendarenLimitEngine.VetoChecking(DR.Item("qFundcode").ToString, v_sStockCode, sVetoErr, "BND", False, v_bCrossTrade).ToString
            DR.Item("VetoErr") = sVetoErr

            ' GetLimit returns the maximum limit and also fills bLimit and dLimit by reference.
            ' dLimit divided by the rate becomes Threshold.
            DR.Item("MaxLimit") = FendarenLimitEngine.GetLimit(bLimit, DR.Item("qFundcode").ToString, v_sStockCode, v_sTrn, v_sAction, v_iRange, 1, dLimit, Nothing, "", "", 0)

            DR.Item("Threshold") = dLimit / CDbl(DR.Item("ExchangeRate"))
            DR.Item("LimitFlag") = bLimit
            ' When MaxLimit is 0, MaxLimitAdj keeps its current value, which is the column default
            ' 0 for new rows.
            DR.Item("MaxLimitAdj") = IIf(CDbl(DR.Item("MaxLimit")) <> 0, CDbl(DR.Item("MaxLimit")) / CDbl(DR.Item("ExchangeRate")), CDbl(DR.Item("MaxLimitAdj")))

            ' NAV comes from the TWRR history for the business date one step back from
            ' GetBoBizDate, or 0 when no row exists.
            DtTwrr = taTwrr.GetDataByFundDate(DR("qFundCode").ToString, GetBoBizDate(0, -1))

            If DtTwrr.Rows.Count > 0 Then
                DR("NAV") = DtTwrr(0).NAV
            Else
                DR("NAV") = 0
            End If
        Next

    End Sub

#End Region

    ''' <summary>
    ''' Sends one HTML, UTF-8, high-priority message over SSL with the given credentials. The body
    ''' is wrapped in bold tags. Any exception is swallowed and reported only as False.
    ''' </summary>
    Private Function Send _
    (ByVal Host As String, ByVal Username As String, ByVal Password As String,
     ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String,
     ByVal Subject As String, ByVal Body As String) As Boolean
        Try
            Body = "<b>" & Body & "</b><br><br>"
            Dim SmtpServer As New SmtpClient()
            SmtpServer.Host = Host
            SmtpServer.Port = Port
            SmtpServer.Credentials = New System.Net.NetworkCredential(Username, Password)
            Dim Mail = New MailMessage(MailFrom, MailTo, Subject, Body)
            Mail.BodyEncoding = System.Text.Encoding.UTF8
            Mail.IsBodyHtml = True
            Mail.Priority = MailPriority.High
            SmtpServer.EnableSsl = True
            SmtpServer.Send(Mail)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    Public Function ImportBndSecFrmBloombergTxt(ByVal v_sPath As String, ByRef r_sErrMsg As String, ByRef r_sMsg As String) As Boolean
        ImportBndSecFrmBloombergTxt = False

        Dim sCountry As String = GetDesc("qCountryID", "aaDORDAVIOCompanySdf", "qCompanyID", g_CompanyID, "")
        Dim sFuncCode As String = "UploadBndSec"
        Dim sUploadPath As String = GetDesc("Path", "aaDORDAVIOPriceUploadSdf", "qFunctionName", sFuncCode, "")
        Dim XLObj = New Excel.Application
        Dim li_X As Integer
        Dim li_LastidX As Integer
        Dim drBndSec As dsSDFBond.aaBndSecurityPdfRow
        Dim drIssuer As dsSDFCP.aaDORDAVIOIssuerSdfRow
        Dim sStkCode As String
        Dim sRatingAgency As String
        Dim rating As String
        Dim iBasis As Short
        Dim iStockCurrency As Short
        Dim iStockCycle As Integer
        Dim sSectorName As String
        Dim sIsCheck As String
        Dim sIssuerName As String
        Dim qIssuerName As String
        Dim IssName() As String
        Dim Idx As Integer
        Dim sQCouponType As String
        Dim sQAssetType As String
        Dim sQAccrualMethod As String

        Dim iProcessID As Integer
        Dim hwnd As IntPtr = IntPtr.Zero
        ' The Excel window handle is captured before the workbook opens so that the process can be
        ' found and killed later.
        hwnd = New IntPtr(XLObj.Parent.Hwnd)  '<-- Get's the Application window handle
        ' The third argument opens the file read-only. The unqualified Range calls below read the
        ' active sheet of this workbook.
        XLObj.Workbooks.Open(v_sPath, , True)

        Try
            Dim taaaBndSecurityPdf As New dsSDFBondTableAdapters.aaBndSecurityPdfTableAdapter
            Dim dtaaBndSecurityPdf As New dsSDFBond.aaBndSecurityPdfDataTable

            Dim dtaaDORDAVIOSecuritySdf As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
            Dim taaaDORDAVIOSecuritySdf As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
            taaaBndSecurityPdf.Connection = FendarenCommon.GetConnection
            taaaDORDAVIOSecuritySdf.Connection = FendarenCommon.GetConnection

            Dim taDORDAVIOIssuerSdf As New dsSDFCPTableAdapters.aaDORDAVIOIssuerSdfTableAdapter
            Dim dtDORDAVIOIssuerSdf As New dsSDFCP.aaDORDAVIOIssuerSdfDataTable
            taDORDAVIOIssuerSdf.Connection = FendarenCommon.GetConnection

            ' CountA counts non-blank cells, including the header, so the last row equals the
            ' count only when column A has no gaps. For example, a header plus 50 codes gives 51
            ' and rows 2 to 51 are read.
            li_LastidX = XLObj.WorksheetFunction.CountA(XLObj.Range("A:A")) ' A is column name which you wanna count numbers of rows.

            For li_X = 2 To li_LastidX

                sStkCode = XLObj.Range("A" & li_X).Value.ToString
                sRatingAgency = XLObj.Range("H" & li_X).Value.ToString
                rating = XLObj.Range("I" & li_X).Value.ToString
                sSectorName = XLObj.Range("R" & li_X).Value.ToString
                sIssuerName = Trim(XLObj.Range("D" & li_X).Value.ToString)
                sIsCheck = Trim(GetDesc("qIssuerCode", "aaDORDAVIOIssuerSdf", "IssuerName", sIssuerName, ""))

                ' Day-count text becomes ExcelBasis 0 to 3. Any other text throws, which aborts
                ' the import at this row while earlier rows stay committed.
                If XLObj.Range("N" & li_X).Value.ToString = "30/360 US(NASD)" Then
                    iBasis = 0
                ElseIf XLObj.Range("N" & li_X).Value.ToString = "ACTACT" Then
                    iBasis = 1
                ElseIf XLObj.Range("N" & li_X).Value.ToString = "ACT360" Then
                    iBasis = 2
                ElseIf XLObj.Range("N" & li_X).Value.ToString = "ACT365" Then
                    iBasis = 3
                Else
                    Throw New Exception("Unknown day count " & XLObj.Range("N" & li_X).Value.ToString)
                End If

                ' A coupon flag of "1" gives bond type 5 and accrual method BDCO. Any other value
                ' gives 6 and BDCP; see the matching check further down.
                If XLObj.Range("M" & li_X).Value.ToString = "1" Then
                    sQCouponType = 5
                Else
                    sQCouponType = 6
                End If

                ' Any currency other than MYR marks the bond as a foreign stock and, further down,
                ' sets stock cycle 1.
                If XLObj.Range("E" & li_X).Value.ToString <> "MYR" Then
                    iStockCurrency = 1
                Else
                    iStockCurrency = 0
                End If

                ' Any country other than MY gets asset class O-BND instead of BND.
                If XLObj.Range("F" & li_X).Value.ToString <> "MY" Then
                    sQAssetType = "O-BND"
                Else
                    sQAssetType = "BND"
                End If

                If XLObj.Range("M" & li_X).Value.ToString = "1" Then
                    sQAccrualMethod = "BDCO"
                Else
                    sQAccrualMethod = "BDCP"
                End If

                If XLObj.Range("E" & li_X).Value.ToString <> "MYR" Then
                    iStockCycle = 1
                Else
                    iStockCycle = 0
                End If

                'update Business Object
                If dtaaBndSecurityPdf.Rows.Count = 0 Then
                    ' The tables are replaced with empty ones after every commit, so this branch
                    ' always creates a fresh row.
                    drBndSec = dtaaBndSecurityPdf.NewaaBndSecurityPdfRow()
                Else
                    drBndSec = dtaaBndSecurityPdf(0)
                End If

                ' A bond row is added only when qBndLink is not already stored. Idx counts only
                ' these rows, so the reported total excludes new securities and issuers.
                If CheckRecExist("qBndLink", sStkCode, "aaBndSecurityPdf", "") = False Then
                    drBndSec.qBndLink = sStkCode
                    ' The rank is looked up by agency and rating together.
                    drBndSec.qRank = GetDesc("qRank", "aaBndRatingPdf", "Agency", sRatingAgency, "and Rating = '" & Replace(rating, "'", "''") & "'")
                    drBndSec.RatingAgency = XLObj.Range("H" & li_X).Value.ToString
                    drBndSec.SingleIssue = sStkCode
                    drBndSec.Frequency = XLObj.Range("J" & li_X).Value.ToString
                    drBndSec.Coupon = XLObj.Range("K" & li_X).Value.ToString
                    drBndSec.MaturityDate = XLObj.Range("L" & li_X).Value.ToString
                    drBndSec.ExcelBasis = iBasis
                    drBndSec.HolBasis = 0
                    drBndSec.Spread = 0
                    drBndSec.LCDAdj = 0
                    drBndSec.NCDAdj = 0
                    drBndSec.LCD = XLObj.Range("O" & li_X).Value.ToString
                    drBndSec.NCD = XLObj.Range("P" & li_X).Value.ToString
                    drBndSec.MaturityDate4NCD = XLObj.Range("L" & li_X).Value.ToString
                    drBndSec.qBondType = sQCouponType
                    drBndSec.SpecialValuation = False
                    drBndSec.CreditScore = 100
                    drBndSec.BndCustodian = "N/A"
                    drBndSec.ForeignStock = iStockCurrency
                    drBndSec.SecuredFlag = 0
                    drBndSec.BndCustAdd1 = "N/A"
                    drBndSec.BndCustAdd2 = "N/A"
                    drBndSec.BndCustAdd3 = "N/A"
                    drBndSec.TrusteeOrArranger = "N/A"
                    drBndSec.CallableDate = XLObj.Range("Q" & li_X).Value.ToString
                    drBndSec.IndexType = "COUPONONLY"
                    drBndSec.qIndexCode = "N/A"
                    drBndSec.IndexCalcCode = "CANADIAN"
                    drBndSec.BaseIndexValue = 0
                    drBndSec.IssueDate = XLObj.Range("T" & li_X).Value.ToString
                    drBndSec.CouponVariationType = "STANDARD"
                    drBndSec.qBenchmarkCode = "N/A"
                    dtaaBndSecurityPdf.Rows.Add(drBndSec)
                    Idx += 1
                End If


                Dim drSec As dsSDFTran.aaDORDAVIOSecuritySdfRow

                If dtaaDORDAVIOSecuritySdf.Rows.Count = 0 Then
                    drSec = dtaaDORDAVIOSecuritySdf.NewaaDORDAVIOSecuritySdfRow
                Else
                    drSec = dtaaDORDAVIOSecuritySdf(0)
                End If

                ' The security row is checked independently of the bond row, so a spreadsheet row
                ' can add one without the other.
                If Not CheckRecExist("qStockCode", sStkCode, "aaDORDAVIOSecuritySdf", "") Then

                    With drSec
                        .qStockCode = sStkCode
                        .qEqtLink = "N/A"
                        .qBndLink = sStkCode
                        .qCshLink = "N/A"
                        .qDerLink = "N/A"
                        .ISINCode = XLObj.Range("B" & li_X).Value.ToString
                        .qAssetClass = sQAssetType
                        .StockName = XLObj.Range("C" & li_X).Value.ToString
                        .Description = XLObj.Range("C" & li_X).Value.ToString
                        .qProductType = "BND"
                        .IssuedSize = XLObj.Range("G" & li_X).Value.ToString
                        ' A known issuer reuses the code found by name earlier. Otherwise the code
                        ' is the first word of the name in upper case; while that code is taken,
                        ' successive letters of the second word are appended. For example, "Alpha
                        ' Beta Corp" tries ALPHA, then ALPHAB, then ALPHABE.
                        If CheckRecExist(Trim("IssuerName"), Trim(sIssuerName), "aaDORDAVIOIssuerSdf", "") Then
                            .qIssuerCode = sIsCheck
                        Else
                            IssName = Split(sIssuerName, " ")
                            Dim intJ As Integer = 0
                            qIssuerName = UCase(IssName(0))

                            Do While CheckRecExist("qIssuerCode", qIssuerName, "aaDORDAVIOIssuerSdf", "")
                                qIssuerName = qIssuerName & UCase(IssName(1).Substring(intJ, 1))
                                intJ += 1
                            Loop

                            ' The new issuer row goes into the pending table so that it commits
                            ' together with the security row that refers to it.
                            If dtDORDAVIOIssuerSdf.Rows.Count = 0 Then
                                drIssuer = dtDORDAVIOIssuerSdf.NewaaDORDAVIOIssuerSdfRow
                            Else
                                drIssuer = dtDORDAVIOIssuerSdf(0)
                            End If

                            drIssuer.qIssuerCode = qIssuerName
                            drIssuer.IssuerName = sIssuerName
                            drIssuer.qIssuerGrpCode = "N/A"
                            drIssuer.Rating = "N/A"
                            drIssuer.KeyInDate = FendarenUtility.G_dtSysNow
                            drIssuer.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name

                            'insert into _FoDORDAVIOIssuerSdf
                            dtDORDAVIOIssuerSdf.Rows.Add(drIssuer)
                            .qIssuerCode = qIssuerName

                        End If
                        .qKLSESector = 0
                        ' The internal sector is looked up by the sector name in column R.
                        .qIntSector = GetDesc("qIntSector", "aaDORDAVIOSectorInternalSdf", "SectorName", sSectorName, "")
                        .qAssetAccType = sQAccrualMethod
                        .StockCurrency = XLObj.Range("E" & li_X).Value.ToString
                        .qCountryID = XLObj.Range("F" & li_X).Value.ToString
                        .Inactive = 0
                        .StockCycle = iStockCycle
                        .LowCostMV = 0
                        .ListedFlag = 1
                        .IslamicFlag = XLObj.Range("S" & li_X).Value.ToString
                        .KeyInDate = FendarenUtility.G_dtSysNow
                        .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                        .RebatableFlag = False
                        .RebateFeeRate = 0
                        .IDSource = 2
                        dtaaDORDAVIOSecuritySdf.Rows.Add(drSec)
                    End With
                End If

                ' Bond, issuer and security changes for one spreadsheet row commit together. The
                ' tables are then replaced with empty ones so the next row starts clean, and
                ' earlier rows stay committed if a later row fails.
                Using TS As New TransactionScope()
                    taaaBndSecurityPdf.Update(dtaaBndSecurityPdf)
                    taDORDAVIOIssuerSdf.Update(dtDORDAVIOIssuerSdf)
                    taaaDORDAVIOSecuritySdf.Update(dtaaDORDAVIOSecuritySdf)

                    dtaaBndSecurityPdf = New dsSDFBond.aaBndSecurityPdfDataTable
                    dtDORDAVIOIssuerSdf = New dsSDFCP.aaDORDAVIOIssuerSdfDataTable
                    dtaaDORDAVIOSecuritySdf = New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
                    TS.Complete()
                End Using
            Next

            ' The result is set before cleanup. If cleanup throws, the Catch block runs and the
            ' function throws anyway.
            ImportBndSecFrmBloombergTxt = True

            ' Each sheet and workbook is released and closed without saving, so no COM references
            ' keep Excel alive.
            If XLObj.Workbooks IsNot Nothing Then
                For Each xlBook As Excel.Workbook In XLObj.Workbooks
                    For Each xlSheet As Excel.Worksheet In xlBook.Worksheets
                        Marshal.ReleaseComObject(xlSheet)
                    Next
                    xlBook.Close(False)
                    Marshal.ReleaseComObject(xlBook)
                    xlBook = Nothing
                Next
                XLObj.Workbooks.Close()
            End If

            'SHUTTING DOWN ALL EXCELs PROCESS BELOW:
            XLObj.DisplayAlerts = False '<-- this ensures the next action doesnt ask for unsaved workbooks
            ' Quit followed by forced garbage collection releases the remaining runtime wrappers
            ' before the process is killed.
            XLObj.Quit() '<--shuts down all excel workbooks

            GC.Collect()
            GC.WaitForPendingFinalizers()

            'USING API TO SEARCH FOR and KILL ANY HIDDEN/ORPHANED EXCELs IN BACKGROUND PROCESS
            GetWindowThreadProcessId(hwnd, iProcessID)   '<-- API call to get process id from app window handle
            ' Kills the Excel process whose ID was found from the window handle captured at start.
            Process.GetProcessById(iProcessID).Kill()  '<-- .Net function to kill the process with that Id

            r_sErrMsg = Idx & " Record Uploaded"

        Catch ex As Exception
            ' Same cleanup as the success path. The thrown exception then names the file and li_X,
            ' the row being read when the failure happened.
            If XLObj.Workbooks IsNot Nothing Then
                For Each xlBook As Excel.Workbook In XLObj.Workbooks
                    For Each xlSheet As Excel.Worksheet In xlBook.Worksheets
                        Marshal.ReleaseComObject(xlSheet)
                    Next
                    xlBook.Close(False)
                    Marshal.ReleaseComObject(xlBook)
                    xlBook = Nothing
                Next
                XLObj.Workbooks.Close()
            End If

            'SHUTTING DOWN ALL EXCELs PROCESS BELOW:
            XLObj.DisplayAlerts = False '<-- this ensures the next action doesnt ask for unsaved workbooks
            XLObj.Quit() '<--shuts down all excel workbooks

            GC.Collect()
            GC.WaitForPendingFinalizers()

            'USING API TO SEARCH FOR and KILL ANY HIDDEN/ORPHANED EXCELs IN BACKGROUND PROCESS
            GetWindowThreadProcessId(hwnd, iProcessID)   '<-- API call to get process id from app window handle
            Process.GetProcessById(iProcessID).Kill()  '<-- .Net function to kill the process with that Id

            ' The new exception carries only the path and row number. The caught exception's
            ' message is not included.
            Throw New Exception("Error : " & v_sPath & " Please investigate row " & li_X)

        End Try

    End Function

    ''' <summary>
    ''' Fills a caller-supplied position row for an external trade using the security's stored
    ''' coupon, maturity, currency, frequency and coupon dates. It does not save the row. It throws
    ''' when the close cycle fails ChkEodEnt or the stock is not in the bond security view. Only
    ''' v_sTrnCode equal to "S" counts as a sell here; the other methods test the last character of
    ''' a full trade code.
    ''' </summary>
    Public Sub UploadFOBond _
    (ByRef DRFOBnd As dsProBndFo.FoBndPositionTrnRow, ByVal v_sfundcode As String,
     ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_dAllocateUnit As Double,
     ByVal v_dtAccDate As Date, ByVal v_dPrice As Double,
     ByVal v_dAccruedInterest As Double, ByVal v_dProceed As Double,
     ByVal v_dtValueDate As Date, ByVal v_dYield As Double,
     ByVal v_dExchangeRate As Double, ByVal v_sRemark As String)

        Dim taBond As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundTableAdapter
        taBond.Connection = FendarenCommon.GetConnection

        Dim taSDFbnd As New dsSDFBondTableAdapters.viewaaBNDSecuritySDFTableAdapter
        taSDFbnd.Connection = FendarenCommon.GetConnection

        Dim DTBond As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        Dim DTBndSDF As New dsSDFBond.viewaaBNDSecuritySDFDataTable
        Dim iTerm As Integer
        Dim sMsg As String = ""
        Dim sRunNo As String = ""
        Dim iCloseCycle As Integer

        'gen run No 
        sRunNo = FendarenUtility.RiskkRunNo(sCompanyID, "PCL")

        iCloseCycle = GetCloseCycle(v_sfundcode, v_sStockCode)
        If clsSODEOD.ChkEodEnt(iCloseCycle, sMsg) = False Then
            Throw New Exception(sMsg)
        End If

        With DRFOBnd
            DTBndSDF = taSDFbnd.GetDatabyStockCode(v_sStockCode)

            ' The stock must exist in the bond security view, because coupon, maturity, currency,
            ' frequency and coupon dates are all read from its first row.
            If DTBndSDF.Rows.Count < 1 Then
                Throw New Exception("Stock does not exists, " & v_sStockCode)
            End If

            iTerm = DTBndSDF.Item(0).Term

            ' The trade code is prefixed T when the security's Term is 0 and B otherwise. For
            ' example, Term 0 with "P" gives "TP".
            .qTrnCode = CStr(IIf(iTerm = 0, "T", "B")) & v_sTrnCode
            .qBndTrnID = FendarenUtility.RiskkRunNo(sCompanyID, "BND")
            ' Sells link to the literal lot EXTERNAL, while buys start their own lot keyed by
            ' their own trade ID.
            If v_sTrnCode = "S" Then
                .BndBuyTrnID = "EXTERNAL"
            Else
                .BndBuyTrnID = .qBndTrnID
            End If

            .qFundCode = v_sfundcode
            .qStockCode = v_sStockCode
            .Coupon = DTBndSDF.Item(0).Coupon
            .MaturityDate = DTBndSDF.Item(0).EffectiveMaturity

            .SettleGroup = ""
            .ParID = sRunNo
            .OrderUnitFaceValue = 0
            .OrderPriceMin = 0
            .OrderPriceMax = 0
            .OrderWSPrice = 0
            .OrderWSYield = 0
            .OrderYield = 0
            ' Uploaded is F, so AddFOBond-style breach creation would not apply to these rows.
            .Uploaded = "F"

            If v_sTrnCode = "S" Then
                .FaceValue = v_dAllocateUnit * -1
                .OrderUnitFaceValue = 0
                ' Book value is face × price / 100, rounded to 2 places with halves away from
                ' zero, and negated for sells. For example, 500,000 at 101.25 gives 506,250.00, or
                ' -506,250.00 for a sell. Cost copies it.
                .BookValue = Math.Round(CDec(v_dAllocateUnit * v_dPrice / 100), 2, MidpointRounding.AwayFromZero) * -1
                .AccInt = v_dAccruedInterest * -1
                .Cost = .BookValue
                .WSProfit = 0
                .Proceed = v_dProceed
                .WSSettledValue = 0
            Else
                .FaceValue = v_dAllocateUnit
                .OrderUnitFaceValue = 0
                .BookValue = Math.Round(CDec(v_dAllocateUnit * v_dPrice / 100), 2, MidpointRounding.AwayFromZero)
                .AccInt = v_dAccruedInterest
                .Cost = .BookValue
                .WSProfit = 0
                .Proceed = CDec(v_dProceed) * -1
                .WSSettledValue = 0
            End If

            .OtherFees = 0
            .SettCurrency = DTBndSDF.Item(0).StockCurrency
            .Frequency = DTBndSDF.Item(0).Frequency
            .TradeDate = v_dtAccDate
            .ValueDate = v_dtValueDate
            .PayDate = v_dtValueDate
            .qCPCode = "N/A"
            .Yield = Math.Round(v_dYield, 8, MidpointRounding.AwayFromZero) 'yield to client
            .Price = Math.Round(v_dPrice, 9, MidpointRounding.AwayFromZero) ' Price to client
            .OrderPriceMin = 0
            .OrderPriceMax = 0
            .OrderWSPrice = 0
            .OrderWSYield = 0
            .OrderYield = 0
            ' Uploaded trades have no separate wholesale price, so WSPrice and WSYield copy the
            ' rounded client price and yield.
            .WSPrice = .Price
            .WSYield = .Yield
            .LCD = DTBndSDF.Item(0).LCD
            .NCD = DTBndSDF.Item(0).NCD

            Dim sDefCustodian As String
            Dim sFundCustodian As String

            ' Custodian selection follows BndFoChangeableField, with the country taken from the
            ' security's currency and the same "0" fallback to the fund default.
            sFundCustodian = GetDesc("qCountryID", "aaDORDAVIOCurrencySdf", "qCurrencyCode", .SettCurrency, "")
            sDefCustodian = GetDesc("qCPCode", "aaDORDAVIOCustodianSdf", "qFundCode", v_sfundcode, " AND qCountryID ='" & Replace(sFundCustodian, "'", "''") & "'")

            .CustodianCode = IIf(sDefCustodian = "0", GetDesc("qCPCode", "aaDORDAVIOFundSdf", "qFundCode", v_sfundcode, "").ToString, sDefCustodian).ToString

            ' Get fund Custodian Fee
            .CustodianFee = CDec(GetDesc("TranFee", "aaDORDAVIOCustodianSdf", "qFundCode", v_sfundcode, " AND qCountryID ='" & Replace(sFundCustodian, "'", "''") & "' AND qCPCode = '" & Replace(sDefCustodian, "'", "''") & "'"))
            ' External uploads use fixed values: transaction method 1, no cross trade and dealer
            ' name External.
            .qTranMethod = 1
            .ExchgRateSF = v_dExchangeRate
            .CrossTrade = 0
            .Remarks = v_sRemark
            .CPDealerName = "External"

            ''''' For WholeSale'''''
            .qBndOrderID = "N/A"
            ' No order or instruction is attached, so UpdateFoBnd finds no instruction to close
            ' for these rows.
            .qInstructionID = "N/A"
            .OrderPriceType = ""

            ''''' For WholeSale'''''

            .ErrDesc = ""
            .LIFOID = ""
            .GainLoss = 0
            .qOrderBreachID = ""
            ' OmgeoFlag MF and caller identity stamps match the values AddFOBond writes for
            ' captured trades.
            .OmgeoFlag = "MF"
            .DealerKeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .DealerKeyInDate = FendarenUtility.G_dtSysNow
            .KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
            .KeyInDate = FendarenUtility.G_dtSysNow
            .qOrderBreachID = ""

        End With


    End Sub

End Class
End Namespace
