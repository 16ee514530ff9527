' Books a reverse repo: it moves each pledged bond holding through a BC/BB pair of bond events,
' records the cash placement through ExecuteCshModule and, when the maturity date has already been
' reached, books the maturity side as well. ReverseRepoToCshEvent drives the sequence and
' ReverseRepoCreateBBBC does the per-bond work. The two share the facility ID drawn from
' RiskkRunNo and the collateral DataTable; ReverseRepoCreateBBBC writes each resolved master ID
' into its qMasterIDNew column before that table is passed to ExecuteCshModule. Bond events are
' always booked and settled before the matching cash event.
Imports System.Data.SqlClient
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Linq

Namespace RiskkSvc
Partial Public Class ClassCash
    Inherits ClassCshCalValue
    '-------------Reverse Repo [Fund/Stock Based] - Create Both Transaction And settle Maturity if Need -------------
#Region "Reverse Repo"
    ''' <summary>
    ''' Returns True on every path that reaches the end. Exceptions from the lookups or event calls
    ''' propagate to the caller, and anything already written stays written.
    ''' </summary>
    Public Function ReverseRepoToCshEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtPlacementDate As DateTime, ByVal v_dtMaturityDate As DateTime, ByVal v_sCPCode As String, _
                                           ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, _
                                           ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtAccDate As DateTime, _
                                           ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_sHairCut As Double, _
                                           ByVal RR As Boolean, ByVal DTCollateral As DataTable, ByVal DTMargin As DataTable) As Boolean
        Dim v_sCshMasterID As String = ""
        Dim v_dtMaxBizDate As DateTime
        Dim v_sOldCbMasterID As String
        Dim v_dtBizDate As DateTime
        Dim v_sGroupOmnibus As String

        Dim IntBizCode As Integer

        '-- Check If EFM --
        If RiskkUtility.CheckEFM(v_sFundCode) Then
            IntBizCode = RiskkUtility.GetFundCycle(v_sFundCode)
        Else
            IntBizCode = RiskkUtility.GetStockCycle(v_sStockCode)
        End If

        ' v_dtMaxBizDate is the current back-office business date for that cycle. It is the
        ' cut-off for choosing the maturity accounting date below.
        v_dtMaxBizDate = RiskkUtility.GetBoBizDate(IntBizCode, 0)
        v_dtBizDate = v_dtAccDate
        v_sGroupOmnibus = v_sSettleGroupOmnibus
        ' This adapter is only used to test whether a date exists in the business-date history.
        Dim ad As New DsSDFSODEODTableAdapters.aaDORDAVIOBizDateHstTableAdapter
        Dim dbBizDate As New DsSDFSODEOD.aaDORDAVIOBizDateHstDataTable
        ad.Connection = RiskkCommon.GetConnection()
        '-- Get Old qMasterID --
        v_sOldCbMasterID = ""
        ' A facility ID is drawn only for codes RE and RG. For RD it stays an empty string, so the
        ' collateral and margin calls below receive an empty facility ID.
        If v_sTrnCode = "RE" Or v_sTrnCode = "RG" Then
            v_sOldCbMasterID = RiskkUtility.RiskkRunNo(MdlGlobalVariable.g_CompanyID, "FAC")
        End If

        '------------- Maturity Settlement Date -------------
        If v_bBackAccDateMature Then
            If v_dtMaturityDate >= v_dtMaxBizDate Then
                v_dtBizDate = v_dtMaturityDate
            Else
                If ad.CheckBizDateExist(v_dtMaturityDate).Rows.Count = 0 Then
                    v_dtBizDate = RiskkUtility.GetWeekDay(v_dtMaturityDate, 1)
                Else
                    v_dtBizDate = v_dtMaturityDate
                End If
            End If
        Else
            v_dtBizDate = v_dtMaxBizDate
        End If
        '------------- Create BC & BB Trn -------------
        ReverseRepoCreateBBBC(DTCollateral, v_sFundCode, v_dtPlacementDate, v_dtMaturityDate, v_sOldCbMasterID)

        ' The placement leg uses the placement date for all three trade dates and v_dtAccDate as
        ' the accounting date. The amount arguments carry the negated unit face value: 1,000,000
        ' is passed as -1,000,000 in four places. v_sCshMasterID starts empty here and is passed
        ' again to the maturity call.
        ExecuteCshModule(False, "", v_sTrnCode, v_sFundCode, v_sStockCode, _
                             v_dtPlacementDate, v_dtPlacementDate, v_dtPlacementDate, v_dtMaturityDate, v_dtAccDate, _
                             v_sCPCode, v_sSettCur, 1, v_dbIntRate, _
                             v_dbUnitFaceValue, -1 * v_dbUnitFaceValue, -1 * v_dbUnitFaceValue, -1 * v_dbUnitFaceValue, -1 * v_dbUnitFaceValue, _
                             v_sCustodianCode, RiskkUtility.G_dtSysNow(), v_sKeyInBy, v_sGroupOmnibus, v_sSourceBankAcc, 0, v_sRemarks, True, _
                             0, 0, v_bAutoSettleMaturity, True, 1, v_sCshMasterID, DTCollateral, v_sHairCut, v_sOldCbMasterID)
        ' Margin rows are recreated against the facility ID only when the caller supplied at least
        ' one.
        If DTMargin.Rows.Count > 0 Then
            RecreateMargin(v_sOldCbMasterID, DTMargin)
        End If


        ' The maturity code is mapped RE→RF, RD→RT and RG→RH. Any other code leaves it Nothing.
        Dim v_sTrnCodeNew As String

        ' Create Maturity Settlement
        If v_dtMaturityDate <= RiskkUtility.GetBoBizDate(IntBizCode, 0) Then
            '-------------  Create BF and BT  -------------
            If v_sTrnCode = "RE" Then '--- Maturity Fee ---
                v_sTrnCodeNew = "RF"
            ElseIf v_sTrnCode = "RD" Then '--- Maturity Due To Broker ---
                v_sTrnCodeNew = "RT"
            ElseIf v_sTrnCode = "RG" Then '--- Maturity Fee ---
                v_sTrnCodeNew = "RH" '--- Maturity Due To Broker ---
            End If
            ' The mature path of ReverseRepoCreateBBBC receives the maturity date as its placement
            ' date. Its BC, BB, settlements and roll are therefore all dated at maturity and keyed
            ' by the facility ID.
            ReverseRepoCreateBBBC(DTCollateral, v_sFundCode, v_dtMaturityDate, v_dtMaturityDate, v_sOldCbMasterID, True)

            ' The maturity leg mirrors the placement with positive amounts. It is dated with the
            ' accounting date chosen above, passes the existing cash master ID in second position,
            ' and is the only call that carries the interest received.
            Me.ExecuteCshModule(False, v_sCshMasterID, v_sTrnCodeNew, v_sFundCode, v_sStockCode, _
                                                     v_dtPlacementDate, v_dtPlacementDate, v_dtPlacementDate, v_dtMaturityDate, v_dtBizDate, _
                                                     v_sCPCode, v_sSettCur, 1, v_dbIntRate, _
                                                     v_dbUnitFaceValue, v_dbUnitFaceValue, v_dbUnitFaceValue, v_dbUnitFaceValue, v_dbUnitFaceValue, v_sCustodianCode, RiskkUtility.G_dtSysNow(), _
                                                     v_sKeyInBy, v_sGroupOmnibus, v_sSourceBankAcc, 0, "Maturity", True, v_dbInterestReceived, 0, v_bAutoSettleMaturity, True, 1, v_sCshMasterID, DTCollateral, v_sHairCut, v_sOldCbMasterID)

        End If
        Return True

    End Function

    ''' <summary>
    ''' Two paths. When not mature, it walks DTCol and books collateral for rows with positive
    ''' FaceValue. When mature, it walks the stored collateral of the facility. Each booked row gets
    ''' a BC with negative face value, a BB with positive face value, an automatic settlement of
    ''' each, and a bond roll. Callers must supply DTCol with FaceValue, qMasterID, qStockCode and
    ''' qMasterIDNew columns.
    ''' </summary>
    Public Function ReverseRepoCreateBBBC(ByRef DTCol As DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As DateTime, ByVal v_sMaturityDate As DateTime, Optional ByVal v_sFacilityID As String = "", Optional ByVal v_sIsMature As Boolean = False) As Boolean
        Dim ClassBond As New ClassBond
        Dim clsMaster As New ClassMaster
        Dim clsGenRoll As New ClassGenRoll
        Dim clsSettlement As New ClassSettlement

        If v_sIsMature = False Then
            If DTCol.Rows.Count > 0 Then
                Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
                da.Connection = RiskkCommon.GetConnection()

                For intq As Integer = 0 To DTCol.Rows.Count - 1
                    ' Rows with zero or negative face value are skipped entirely, and their
                    ' qMasterIDNew is left untouched.
                    If DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") > 0 Then
                        Dim dbBondCostPriceMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                        Dim v_sBondMasterID As String = DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qMasterID")
                        Dim v_sMasterIDNew As String = ""
                        Dim dtCashGroup As DsProGenBo.BoDORDAVIOPositionTrnDataTable
                        ' The holding's master ID is resolved from the first position transaction
                        ' for the row's qMasterID. A non-empty MasterBuyID wins. Otherwise the
                        ' transaction's qMasterID is used unless it is "N/A". If there is no
                        ' transaction, or its qMasterID is "N/A", the row's own qMasterID is kept.
                        dtCashGroup = da.GetDataByEventID(DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qMasterID"))
                        If dtCashGroup.Rows.Count > 0 Then
                            If dtCashGroup(0).MasterBuyID = "" Then
                                If dtCashGroup(0).qMasterID = "N/A" Then
                                    v_sMasterIDNew = v_sBondMasterID
                                Else
                                    v_sMasterIDNew = dtCashGroup(0).qMasterID
                                    v_sBondMasterID = dtCashGroup(0).qMasterID
                                End If
                            Else
                                v_sMasterIDNew = dtCashGroup(0).MasterBuyID
                                v_sBondMasterID = dtCashGroup(0).MasterBuyID
                            End If
                        Else
                            v_sMasterIDNew = v_sBondMasterID
                        End If

                        ' A placement dated before the current business date (cycle 0) takes cost
                        ' data from the holding history as of that date. Otherwise it takes cost
                        ' data from the current holding.
                        If v_sPlaceDate < RiskkUtility.GetBoBizDate(0, 0) Then
                            dbBondCostPriceMstHst = clsMaster.GetHistoryHolding(v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), v_sMasterIDNew, v_sPlaceDate)
                        Else
                            dbBondCostPriceMstHst = clsMaster.GetCurrenctHolding(v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), v_sMasterIDNew)
                        End If
                        ' The BC amounts scale the holding cost to the pledged face value. For
                        ' FaceValue 1,000,000, CostSC 980,000 and UnitFaceValue 1,000,000, the
                        ' cost amount is -980,000.00, the price is 100*980,000/1,000,000 = 98, and
                        ' the rounded positive amount is 980,000.00.
                        ClassBond.BondEVT("", "", v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), v_sPlaceDate, "BC", "", _
                                       (-1) * DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue"), Math.Round(((-1 * dbBondCostPriceMstHst(0).CostSC)) * (DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") / dbBondCostPriceMstHst(0).UnitFaceValue), 2), CDbl(100 * dbBondCostPriceMstHst(0).CostSC / dbBondCostPriceMstHst(0).UnitFaceValue), dbBondCostPriceMstHst(0).PurchaseYTM, Math.Round(((DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).CostSC) / dbBondCostPriceMstHst(0).UnitFaceValue), 2), DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).PriceCurr, 0, v_sPlaceDate, v_sPlaceDate, v_sPlaceDate, "", v_sFacilityID, 0, "0", 0, RiskkUtility.G_dtSysNow(), System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "N/A", "", dbBondCostPriceMstHst(0).LCD, dbBondCostPriceMstHst(0).NCD, (-1), dbBondCostPriceMstHst(0).PriceCurr, 0, 0, 0, dbBondCostPriceMstHst(0).PreAcqSC, dbBondCostPriceMstHst(0).qInvType, v_sPlaceDate.ToShortDateString, False, v_sBondMasterID)

                        Dim DTTrans As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection()}
                        Dim DT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                        ' The BC row just booked is found by code and master ID. The first row
                        ' returned is auto-settled on the placement date for its net proceed.
                        DT = DTTrans.GetDataByTrnCodeMasterID("BC", v_sBondMasterID)
                        clsSettlement.AutoSettle(DT(0).qEventTrxID, DT(0).SCNetProceed, 0, True, v_sPlaceDate, "DDT", "", "AUTO SETTLEMENT BC", True)

                        '----- Reverse BB BC ----- BB cost price - BC complete quantity cost price
                        ClassBond.BondEVT("", "", v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), v_sPlaceDate, "BB", "", DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue"), Math.Round(((dbBondCostPriceMstHst(0).CostSC)) * (DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") / dbBondCostPriceMstHst(0).UnitFaceValue), 2), CDbl(100 * dbBondCostPriceMstHst(0).CostSC / dbBondCostPriceMstHst(0).UnitFaceValue), dbBondCostPriceMstHst(0).PurchaseYTM, Math.Round(((-1 * DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).CostSC) / dbBondCostPriceMstHst(0).UnitFaceValue), 2), (-1) * DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).PriceCurr, 0, dbBondCostPriceMstHst(0).PurchaseDate, v_sPlaceDate, v_sPlaceDate, "", v_sFacilityID, 0, "0", 0, RiskkUtility.G_dtSysNow(), System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "N/A", "", dbBondCostPriceMstHst(0).LCD, dbBondCostPriceMstHst(0).NCD, (-1), dbBondCostPriceMstHst(0).PriceCurr, 0, 0, 0, dbBondCostPriceMstHst(0).PreAcqSC, dbBondCostPriceMstHst(0).qInvType & "CL", dbBondCostPriceMstHst(0).MaturityDate.ToShortDateString, False, v_sBondMasterID)
                        ' The BB booked above mirrors the BC with its signs flipped. It keeps the
                        ' holding's original purchase date, appends CL to the investment type and
                        ' uses the holding's maturity date. Its row is fetched and settled the
                        ' same way as the BC row.
                        Dim DTTRansBB As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                        DTTRansBB = DTTrans.GetDataByTrnCodeMasterID("BB", v_sBondMasterID)
                        clsSettlement.AutoSettle(DTTRansBB(0).qEventTrxID, DTTRansBB(0).SCNetProceed, 0, True, v_sPlaceDate, "DDT", "", "AUTO SETTLEMENT BB", True)
                        ' The stock's bond position is rolled on the placement date once both
                        ' events are in.
                        ClassBond.RollBond(v_sPlaceDate, "", v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), "%%", False)
                        ' The resolved master ID is written back into the caller's table.
                        ' ExecuteCshModule later reads it from there.
                        DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qMasterIDNew") = v_sBondMasterID
                    End If
                Next intq
            End If
        Else
            '----------------------- Collateral Stock ----------------------
            Dim dsCollateral As DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter = New DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter()
            dsCollateral.Connection = RiskkCommon.GetConnection()

            Dim DtCollateral As DsProCshBo.BoCshCollateralMstTrnDataTable = New DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            da.Connection = RiskkCommon.GetConnection()
            ' The mature path ignores DTCol's own qMasterID values. It loops over the collateral
            ' stored for the facility, but still reads stock code and face value from DTCol at the
            ' same index. DTCol must therefore list the same collateral in the same order, with at
            ' least as many rows.
            DtCollateral = dsCollateral.GetDataByqFacilityID(v_sFacilityID)
            If DtCollateral.Rows.Count > 0 Then
                For intq As Integer = 0 To DtCollateral.Rows.Count - 1
                    Dim dbBondCostPriceMstHst As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
                    Dim v_sBondMasterID As String = DtCollateral(intq).qMasterID
                    Dim v_sMasterIDNew As String = DtCollateral(intq).qMasterID
                    ' The holding lookup is keyed on the maturity date and the stored master ID.
                    ' It uses history when maturity is before the current business date.
                    If v_sMaturityDate < RiskkUtility.GetBoBizDate(0, 0) Then
                        dbBondCostPriceMstHst = clsMaster.GetHistoryHolding(v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), (v_sMasterIDNew), v_sMaturityDate)
                    Else
                        dbBondCostPriceMstHst = clsMaster.GetCurrenctHolding(v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), (v_sMasterIDNew))
                    End If
                    '----- Create BC ----- first collateral group cost price & mdate qty
                    ClassBond.BondEVT("", "", v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), v_sPlaceDate, "BC", "", (-1) * DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue"), Math.Round(((-1 * dbBondCostPriceMstHst(0).CostSC)) * (DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") / dbBondCostPriceMstHst(0).UnitFaceValue), 2), CDbl(100 * dbBondCostPriceMstHst(0).CostSC / dbBondCostPriceMstHst(0).UnitFaceValue), dbBondCostPriceMstHst(0).PurchaseYTM, ((DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).CostSC) / dbBondCostPriceMstHst(0).UnitFaceValue), DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).PriceCurr, 0, v_sPlaceDate, v_sPlaceDate, v_sPlaceDate, "", v_sFacilityID, 0, "0", 0, RiskkUtility.G_dtSysNow(), System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "N/A", "", dbBondCostPriceMstHst(0).LCD, dbBondCostPriceMstHst(0).NCD, (-1), dbBondCostPriceMstHst(0).PriceCurr, 0, 0, 0, dbBondCostPriceMstHst(0).PreAcqSC, dbBondCostPriceMstHst(0).qInvType, v_sPlaceDate.ToShortDateString, False, v_sBondMasterID)

                    ' The BC here is booked as on the placement path, except that its positive
                    ' cost amount is left unrounded. It is then fetched and auto-settled on the
                    ' date received, which is maturity when called from ReverseRepoToCshEvent.
                    Dim DTTrans As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With {.Connection = RiskkCommon.GetConnection()}
                    Dim DT As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    DT = DTTrans.GetDataByTrnCodeMasterID("BC", v_sBondMasterID)
                    clsSettlement.AutoSettle(DT(0).qEventTrxID, DT(0).SCNetProceed, 0, True, v_sPlaceDate, "DDT", "", "AUTO SETTLEMENT BC", True)
                    '----- Reverse BB BC ----- BB cost price - BC complete quantity cost price
                    ClassBond.BondEVT("", "", v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), v_sPlaceDate, "BB", "", DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue"), Math.Round(((dbBondCostPriceMstHst(0).CostSC)) * (DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") / dbBondCostPriceMstHst(0).UnitFaceValue), 2), CDbl(100 * dbBondCostPriceMstHst(0).CostSC / dbBondCostPriceMstHst(0).UnitFaceValue), dbBondCostPriceMstHst(0).PurchaseYTM, Math.Round(((-1 * DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).CostSC) / dbBondCostPriceMstHst(0).UnitFaceValue), 2), (-1) * DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("FaceValue") * dbBondCostPriceMstHst(0).PriceCurr, 0, dbBondCostPriceMstHst(0).PurchaseDate, v_sPlaceDate, v_sPlaceDate, "", v_sFacilityID, 0, "0", 0, RiskkUtility.G_dtSysNow(), System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, 0, "N/A", "", dbBondCostPriceMstHst(0).LCD, dbBondCostPriceMstHst(0).NCD, (-1), dbBondCostPriceMstHst(0).PriceCurr, 0, 0, 0, dbBondCostPriceMstHst(0).PreAcqSC, Left(dbBondCostPriceMstHst(0).qInvType, dbBondCostPriceMstHst(0).qInvType.Length - 2), dbBondCostPriceMstHst(0).MaturityDate.ToShortDateString, False, v_sBondMasterID)
                    ' The preceding BB drops the last two characters of the holding's investment
                    ' type. For a type booked with the CL suffix on placement, this returns the
                    ' original type.
                    Dim DTTRansBB As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
                    DTTRansBB = DTTrans.GetDataByTrnCodeMasterID("BB", v_sBondMasterID)
                    clsSettlement.AutoSettle(DTTRansBB(0).qEventTrxID, DTTRansBB(0).SCNetProceed, 0, True, v_sPlaceDate, "DDT", "", "AUTO SETTLEMENT BB", True)
                    ' The roll and the write-back of qMasterIDNew repeat the placement path, here
                    ' using the stored master ID.
                    ClassBond.RollBond(v_sPlaceDate, "", v_sqFundCode, DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qStockCode"), "%%", False)
                    DTCol.AsEnumerable.ElementAtOrDefault(intq).Item("qMasterIDNew") = v_sBondMasterID
                Next intq
            End If
        End If

        Return True
    End Function

#End Region

End Class
End Namespace
