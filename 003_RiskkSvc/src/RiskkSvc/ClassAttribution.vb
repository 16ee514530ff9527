' Computes a per-position return attribution for each history date and stores it in the
' attribution table. PerfAttrProcess reads position history rows for a date range, fund and stock.
' For each row it resolves a chain of benchmarks (main, asset-class and sector index) from the
' benchmark's index flag and reads the base market value. CalcIndexExcess turns the index returns
' into a one-row DataRow of excess and model-gain figures, which UpdatePerfAttr or SavePerfAttr
' copies into an existing or new attribution row before the adapter writes it back. Each shared
' helper opens its own table adapter on GetConnection and falls back to 0, "N/A" or "A" when its
' query finds nothing.
Imports RiskkSvc.DsProRskPa
Imports RiskkSvc.dsProRskPaTableAdapters
Imports RiskkSvc.dsProAdmTableAdapters
Imports RiskkSvc.DsEnYward
Imports ValmeLor.ClassCommonLib
Imports RiskkSvc.dsSDFRateRefTableAdapters
Imports RiskkSvc.DsProGenBoTableAdapters
Imports RiskkSvc.dsSysEmailTableAdapters
Imports System.Net.Mail
Imports RiskkSvc.DsTempPosTableAdapters
Imports RiskkSvc.DsProGenTableAdapters
Imports DevExpress.Spreadsheet
Imports Renci.SshNet
Namespace RiskkSvc
Public Class ClassAttribution

    ' 18 Jan 2022, Return Attribution: BTNV-67, 68 & 69
    Public Sub PerfAttrProcess(v_dtStartDate As Date, v_dtEndDate As Date, v_sFundCode As String, v_sStockCode As String)
        Dim l_sCompID As String = g_CompanyID
        Dim TAPerfAttr As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectPerfAttrDataTableAdapter
        Dim DTPerfAttr As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectPerfAttrDataDataTable
        TAPerfAttr.Connection = GetConnection
        ' The adapter takes the stock code before the fund code, the reverse of this method's
        ' parameter order.
        DTPerfAttr = TAPerfAttr.GetPerfAttrData(v_dtStartDate, v_dtEndDate, v_sStockCode, v_sFundCode, l_sCompID)
        If DTPerfAttr.Rows.Count > 0 Then
            For l_i As Integer = 0 To DTPerfAttr.Rows.Count - 1
                Dim l_dtHstDate As Date = DTPerfAttr(l_i).HistoryDate
                ' The date GetWeekDay returns for an offset of -1 is the start of the return
                ' period: the base market value is read as of it, and index returns are taken
                ' between it and the history date.
                Dim l_dtLastDate As Date = GetWeekDay(l_dtHstDate, -1)
                Dim l_sMSTRID As String = DTPerfAttr(l_i).qMasterID
                Dim l_sStockCode As String = DTPerfAttr(l_i).qStockCode
                Dim l_sFundCode As String = DTPerfAttr(l_i).qFundCode
                Dim l_si As String = DTPerfAttr(l_i).qIndexBenchmark
                Dim l_sAC As String = DTPerfAttr(l_i).qAssetClass
                Dim l_iSector As Integer = DTPerfAttr(l_i).qKLSESector
                ' Yields 0 when no master history row exists for that date, which makes every
                ' excess figure below that scales by market value come out as 0.
                Dim l_dBaseMV As Double = GetMstBaseMV(DTPerfAttr(l_i).qMasterFlag, DTPerfAttr(l_i).qMasterID, l_dtLastDate)
                Dim l_dIncome As Double = DTPerfAttr(l_i).TIncome
                Dim l_dRG As Double = DTPerfAttr(l_i).TRealisedGain
                Dim l_dRGFX As Double = DTPerfAttr(l_i).TRealisedGainFX
                Dim l_dUG As Double = DTPerfAttr(l_i).TUnrealisedGainsStock
                Dim l_dUGFX As Double = DTPerfAttr(l_i).TUnrealisedGainsExchg
                Dim l_dValGains As Double = DTPerfAttr(l_i).ValGains
                Dim l_WL As String
                Dim l_Ast As String
                Dim l_WS As String
                Dim l_dAC As Double

                ' Picks which benchmark levels apply. "M" looks up the asset-class index and its
                ' weight under the main index, then the sector index under that asset-class index.
                ' "A" treats the benchmark itself as the asset-class index with weight 1. "S"
                ' treats it as the sector index. Any other flag leaves every level "N/A".
                ' GetIndexFlag returns "A" when the benchmark is not found.
                Select Case GetIndexFlag(l_si)
                    Case "M"
                        l_WL = l_si
                        ' If no asset-class mapping exists, this gives "N/A" and weight 0, and
                        ' GetSectorIndex is then queried with "N/A".
                        Dim l_DRAC As DataRow = GetAssetClsIndex(l_WL, l_sAC)
                        l_Ast = CType(l_DRAC.Item("AssetIndex"), String)
                        l_dAC = CType(l_DRAC.Item("AssetWeight"), Double)
                        l_WS = GetSectorIndex(l_Ast, l_iSector)
                    Case "A"
                        l_Ast = l_si
                        l_WL = "N/A"
                        l_dAC = 1
                        l_WS = GetSectorIndex(l_Ast, l_iSector)
                    Case "S"
                        l_WS = l_si
                        l_WL = "N/A"
                        l_Ast = "N/A"
                        l_dAC = 0
                    Case Else
                        l_WS = "N/A"
                        l_WL = "N/A"
                        l_Ast = "N/A"
                        l_dAC = 0
                End Select

                ' A fixed notional of 1,000,000 drives the model figures (IndexGain, AssetGain,
                ' ModelSecBV) and is stored as ModelBV. For example, an index return of 0.01 gives
                ' an IndexGain of 10,000.
                Dim l_dMVStar As Double = 1000000
                ' Levels set to "N/A" are still queried for a return. CalcIndexRtn gives 0 when
                ' nothing is found, so a missing level counts as zero return.
                Dim l_DRCalc As DataRow = CalcIndexExcess(l_dtHstDate, l_dtLastDate, l_sStockCode, l_WL, l_Ast, l_WS, l_dBaseMV, l_dValGains, l_dMVStar, l_dAC)
                Dim TAPrfA As New dsProRskPaTableAdapters.BoDORDAVIOPortAttributionTableAdapter
                Dim DTPrfA As New DsProRskPa.BoDORDAVIOPortAttributionDataTable
                TAPrfA.Connection = GetConnection
                DTPrfA = TAPrfA.GetDataByDateNMasterID(l_dtHstDate, l_sMSTRID)
                ' Exactly one existing row for this date and master ID is updated in place. Zero
                ' rows, or more than one, cause a new row to be appended instead.
                If DTPrfA.Rows.Count = 1 Then
                    Dim blnUpdate As Boolean = UpdatePerfAttr(DTPrfA, 0, l_sFundCode, l_sStockCode, l_si, l_sAC, l_iSector,
                                                               l_dBaseMV, l_dIncome, l_dRG, l_dRGFX, l_dUG, l_dUGFX,
                                                               l_dValGains, l_dMVStar, l_DRCalc)
                    If blnUpdate Then
                        ' UpdatePerfAttr always returns True, so the write-back always runs after
                        ' the fields are copied.
                        TAPrfA.Update(DTPrfA)
                    End If
                Else  'no attribution master record
                    Dim l_DR As DsProRskPa.BoDORDAVIOPortAttributionRow = DTPrfA.NewBoDORDAVIOPortAttributionRow
                    Dim blnSave As Boolean = SavePerfAttr(DTPrfA, l_DR, l_dtHstDate, l_sMSTRID, l_sStockCode, l_sFundCode, l_si, l_sAC, l_iSector,
                                                               l_dBaseMV, l_dIncome, l_dRG, l_dRGFX, l_dUG, l_dUGFX,
                                                               l_dValGains, l_dMVStar, l_DRCalc)
                    If blnSave Then
                        TAPrfA.Update(DTPrfA)
                    End If
                End If
            Next
        End If

    End Sub

    ' 12 Jan 2022, Return Attribution: BTNV-67, 68 & 69
    Public Function UpdatePerfAttr(ByRef r_DT As BoDORDAVIOPortAttributionDataTable, ByVal v_iRow As Integer, ByVal v_sFundCode As String,
                                    ByVal v_sStockCode As String, ByVal v_sIndex As String, ByVal v_sAssetClass As String,
                                    ByVal v_iSector As Integer, ByVal v_dBaseMV As Double, ByVal v_dIncome As Double,
                                    ByVal v_dRealisedGains As Double, ByVal v_dRealisedGainsFX As Double,
                                    ByVal v_dUnGains As Double, ByVal v_dUnGainsFX As Double,
                                    ByVal v_dValGains As Double, ByVal v_dModelBV As Double, ByVal v_DRCalc As DataRow) As Boolean
        Dim l_bResult As Boolean = False
        ' The caller passes 0, the only row when this is reached.
        Dim l_DR As BoDORDAVIOPortAttributionRow = r_DT(v_iRow)
        With l_DR
            .qFundCode = v_sFundCode
            .qStockCode = v_sStockCode
            .qIndexBenchmark = v_sIndex
            .qAssetClass = v_sAssetClass
            .qKLSESector = v_iSector
            .BaseMV = v_dBaseMV
            .Income = v_dIncome
            .RealisedGains = v_dRealisedGains
            .RealisedGainsFX = v_dRealisedGainsFX
            .UnrealisedGains = v_dUnGains
            .UnrealisedGainsFX = v_dUnGainsFX
            .ValGains = v_dValGains
            ' The calculated values come back as Object and are assigned through implicit
            ' conversion. The "stockexcess" lookup resolves to the "StockExcess" column because
            ' DataRow column names match case-insensitively when unambiguous.
            .IndexExcess = v_DRCalc.Item("IndexExcess")
            .AssetClsExcess = v_DRCalc.Item("AssetExcess")
            .SectorExcess = v_DRCalc.Item("SectorExcess")
            .StockExcess = v_DRCalc.Item("stockexcess")
            .ModelBV = v_dModelBV
            .IndexGain = v_DRCalc.Item("IndexGain")
            .AssetClsGain = v_DRCalc.Item("AssetGain")
            .SectorGain = v_DRCalc.Item("SectorGain")
            ' The sector-level model book value from CalcIndexExcess is stored as LowIndexBV.
            .LowIndexBV = v_DRCalc.Item("ModelSecBV")
        End With
        ' No path sets False, so callers' checks on the result never skip the save.
        l_bResult = True
        Return l_bResult
    End Function

    ' 12 Jan 2022, Return Attribution: BTNV-67, 68 & 69
    Public Function SavePerfAttr(ByRef r_DT As BoDORDAVIOPortAttributionDataTable, ByRef r_DR As BoDORDAVIOPortAttributionRow,
                                 ByVal v_dtHistDate As DateTime, ByVal v_sMasterID As String,
                                  ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_sIndex As String,
                                  ByVal v_sAssetClass As String, ByVal v_iSector As Integer, ByVal v_dBaseMV As Double,
                                  ByVal v_dIncome As Double, ByVal v_dRealisedGains As Double, ByVal v_dRealisedGainsFX As Double,
                                 ByVal v_dUnGains As Double, ByVal v_dUnGainsFX As Double,
                                  ByVal v_dValGains As Double, ByVal v_dModelBV As Double, ByVal v_DRCalc As DataRow) As Boolean
        Dim l_bResult As Boolean = False
        ' r_DR must be a new row created by r_DT's own NewRow. HistoryDate and qMasterID are set
        ' only here because an updated row already carries its key.
        With r_DR
            .HistoryDate = v_dtHistDate
            .qMasterID = v_sMasterID
            .qStockCode = v_sStockCode
            .qFundCode = v_sFundCode
            .qIndexBenchmark = v_sIndex
            .qAssetClass = v_sAssetClass
            .qKLSESector = v_iSector
            .BaseMV = v_dBaseMV
            .Income = v_dIncome
            .RealisedGains = v_dRealisedGains
            .RealisedGainsFX = v_dRealisedGainsFX
            .UnrealisedGains = v_dUnGains
            .UnrealisedGainsFX = v_dUnGainsFX
            .ValGains = v_dValGains
            .IndexExcess = v_DRCalc.Item("IndexExcess")
            .AssetClsExcess = v_DRCalc.Item("AssetExcess")
            .SectorExcess = v_DRCalc.Item("SectorExcess")
            .StockExcess = v_DRCalc.Item("stockexcess")
            .ModelBV = v_dModelBV
            .IndexGain = v_DRCalc.Item("IndexGain")
            .AssetClsGain = v_DRCalc.Item("AssetGain")
            .SectorGain = v_DRCalc.Item("SectorGain")
            .LowIndexBV = v_DRCalc.Item("ModelSecBV")
        End With
        ' Adding the row marks it as Added, so the adapter's Update inserts it. Adding the same
        ' row twice would throw.
        r_DT.Rows.Add(r_DR)
        l_bResult = True
        Return l_bResult
    End Function

    ''' <summary>
    ''' The return is split into levels. IndexExcess = ValGains − RI·MV, AssetExcess = (RAC−RI)·MV,
    ''' SectorExcess = (RS−RAC)·MV and StockExcess = ValGains − RS·MV, so before rounding the last
    ''' three sum to IndexExcess. Example with MV 100,000, ValGains 5,000, RI 0.02, RAC 0.03 and RS
    ''' 0.025: 3,000 = 1,000 + (−500) + 2,500.
    ''' </summary>
    Public Shared Function CalcIndexExcess(v_dtHistDate As Date, v_dtLastDate As Date, ByVal v_sStockCode As String,
                                   ByVal v_sMainIndex As String, ByVal v_sAstClsIndex As String, ByVal v_sSectorIndex As String,
                                   ByVal v_dLastMV As Double, ByVal v_dValGains As Double, ByVal v_dModelBV As Double,
                                   ByVal v_dAstClsWeight As Double) As DataRow
        Dim l_TAIR As New dsSDFRateRefTableAdapters.pBoDORDAVIOIndexTrnCalcIndexReturnTableAdapter
        Dim l_DTIR As New DsSDFRateRef.pBoDORDAVIOIndexTrnCalcIndexReturnDataTable
        l_TAIR.Connection = GetConnection
        ' The same adapter and table serve all three lookups. CalcIndexRtn takes the table ByVal,
        ' so its reassignment does not change l_DTIR here.
        Dim l_dRI As Double = CalcIndexRtn(l_DTIR, l_TAIR, v_dtHistDate, v_dtLastDate, v_sMainIndex)
        Dim l_dRAC As Double = CalcIndexRtn(l_DTIR, l_TAIR, v_dtHistDate, v_dtLastDate, v_sAstClsIndex)
        Dim l_dRS As Double = CalcIndexRtn(l_DTIR, l_TAIR, v_dtHistDate, v_dtLastDate, v_sSectorIndex)

        Dim l_dExcessLow As Double = RndMoney(v_dValGains - l_dRI * v_dLastMV)
        Dim l_dExcessAC As Double = RndMoney((l_dRAC - l_dRI) * v_dLastMV)
        Dim l_dExcessSector As Double = RndMoney((l_dRS - l_dRAC) * v_dLastMV)
        Dim l_dExcessStock As Double = RndMoney(v_dValGains - l_dRS * v_dLastMV)
        ' The sector weight is read as of the history date only, and is 0 when no index row exists
        ' for that date.
        Dim l_dWeightSector As Double = GetIndexWeight(v_dtHistDate, v_sSectorIndex)

        ' The model figures apply the same return differences to the notional instead of the
        ' position value. AssetGain uses the full notional, but SectorGain uses the notional
        ' scaled by asset-class weight times sector weight. Example: 1,000,000 × 0.6 × 0.2 =
        ' 120,000 and (0.025 − 0.03) × 120,000 = −600. With flag "S" or an unknown flag the
        ' asset-class weight is 0, so ModelSecBV and SectorGain are 0.
        Dim l_dModelIndex As Double = RndMoney(l_dRI * v_dModelBV)
        Dim l_dModelAC As Double = RndMoney((l_dRAC - l_dRI) * v_dModelBV)
        Dim l_ModelLowIndexBV As Double = RndMoney(v_dModelBV * v_dAstClsWeight * l_dWeightSector)
        Dim l_dModelSector As Double = RndMoney((l_dRS - l_dRAC) * l_ModelLowIndexBV)

        ' This throwaway table only gives the returned row its named, typed columns. Adding the
        ' row to it keeps the row from being detached when callers read it.
        Dim l_DT As New DataTable With {
        .TableName = "AttrCalculation"}
        Dim l_DC1 As New DataColumn("IndexExcess", GetType(Double))
        l_DT.Columns.Add(l_DC1)
        Dim l_DC2 As New DataColumn("AssetExcess", GetType(Double))
        l_DT.Columns.Add(l_DC2)
        Dim l_DC3 As New DataColumn("SectorExcess", GetType(Double))
        l_DT.Columns.Add(l_DC3)
        Dim l_DC4 As New DataColumn("StockExcess", GetType(Double))
        l_DT.Columns.Add(l_DC4)
        Dim l_DC5 As New DataColumn("IndexGain", GetType(Double))
        l_DT.Columns.Add(l_DC5)
        Dim l_DC6 As New DataColumn("AssetGain", GetType(Double))
        l_DT.Columns.Add(l_DC6)
        Dim l_DC7 As New DataColumn("SectorGain", GetType(Double))
        l_DT.Columns.Add(l_DC7)
        Dim l_DC8 As New DataColumn("ModelSecBV", GetType(Double))
        l_DT.Columns.Add(l_DC8)
        Dim l_DR As DataRow = l_DT.NewRow
        l_DR.Item("IndexExcess") = l_dExcessLow
        l_DR.Item("AssetExcess") = l_dExcessAC
        l_DR.Item("SectorExcess") = l_dExcessSector
        l_DR.Item("StockExcess") = l_dExcessStock
        l_DR.Item("IndexGain") = l_dModelIndex
        l_DR.Item("AssetGain") = l_dModelAC
        l_DR.Item("SectorGain") = l_dModelSector
        l_DR.Item("ModelSecBV") = l_ModelLowIndexBV
        l_DT.Rows.Add(l_DR)
        Return l_DR
    End Function

    Public Shared Function CalcIndexRtn(ByVal v_DTRtn As DsSDFRateRef.pBoDORDAVIOIndexTrnCalcIndexReturnDataTable,
                                        ByVal v_TARtn As dsSDFRateRefTableAdapters.pBoDORDAVIOIndexTrnCalcIndexReturnTableAdapter,
                                        v_dtHistDate As Date, v_dtLastDate As Date, ByVal v_sIndex As String) As Double
        ' Reads only the first row's IndexReturn. An index with no data for the period yields 0.
        v_DTRtn = v_TARtn.GetReturnByBenchMarkNDate(v_dtHistDate, v_dtLastDate, v_sIndex)
        If v_DTRtn.Rows.Count > 0 Then
            Return v_DTRtn(0).IndexReturn
        Else Return 0
        End If

    End Function

    Public Shared Function GetIndexWeight(v_dtValDate As Date, ByVal v_sIndex As String) As Double

        Dim l_TA As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexTrnTableAdapter
        Dim l_DT As New DsSDFRateRef.BoDORDAVIOIndexTrnDataTable
        l_TA.Connection = GetConnection
        ' Passing the valuation date as both bounds restricts the lookup to that single day, and
        ' the first matching row's Weight is used.
        l_DT = l_TA.GetBenchmarkByTwoDates(v_dtValDate, v_dtValDate, v_sIndex)
        If l_DT.Rows.Count > 0 Then
            Return l_DT(0).Weight
        Else Return 0
        End If
    End Function

    Public Shared Function GetAssetClsIndex(ByVal v_sMainIndex As String, ByVal v_sAssetCls As String) As DataRow
        Dim l_TAIdxGrp As New dsProRskPaTableAdapters.paaDORDAVIOModelPortfolioSdfSelectByIndexGrpNAssetTableAdapter
        Dim l_DTIdxGrp As New DsProRskPa.paaDORDAVIOModelPortfolioSdfSelectByIndexGrpNAssetDataTable
        l_TAIdxGrp.Connection = GetConnection
        ' Only the first mapping for the main index and asset class is used. With none, the row
        ' carries "N/A" and weight 0, and PerfAttrProcess passes both on unchanged.
        l_DTIdxGrp = l_TAIdxGrp.GetDataByIndexGrpNAssetCls(v_sMainIndex, v_sAssetCls)
        Dim l_DT2 As New DataTable With {
        .TableName = "AssetClsIndex" }
        Dim l_DC1 As New DataColumn("AssetIndex", GetType(String))
        l_DT2.Columns.Add(l_DC1)
        Dim l_DC2 As New DataColumn("AssetWeight", GetType(Double))
        l_DT2.Columns.Add(l_DC2)
        Dim l_DR As DataRow = l_DT2.NewRow
        If l_DTIdxGrp.Rows.Count > 0 Then
            l_DR.Item("AssetIndex") = l_DTIdxGrp(0).qIndexBenchmark
            l_DR.Item("AssetWeight") = l_DTIdxGrp(0).Weight
        Else
            l_DR.Item("AssetIndex") = "N/A"
            l_DR.Item("AssetWeight") = 0
        End If
        l_DT2.Rows.Add(l_DR)
        Return l_DR
    End Function

    Public Shared Function GetSectorIndex(ByVal v_sMainIndex As String, ByVal v_iKLSESector As Integer) As String
        Dim l_TAMPSEC As New dsProRskPaTableAdapters.aaDORDAVIOModelPortfolioSdfTableAdapter
        Dim l_DTMPSec As New DsProRskPa.aaDORDAVIOModelPortfolioSdfDataTable
        l_TAMPSEC.Connection = GetConnection
        ' Returns the first matching sector benchmark, or "N/A" when the index has no entry for
        ' that sector.
        l_DTMPSec = l_TAMPSEC.GetDataByIndexNKLSESector(v_sMainIndex, v_iKLSESector)
        If l_DTMPSec.Rows.Count > 0 Then
            Return l_DTMPSec(0).qIndexBenchmark
        Else
            Return "N/A"

        End If
    End Function

    Public Shared Function GetMstBaseMV(ByVal v_iMasterFlag As Integer, v_sMasterID As String, v_dtHistoryDate As Date) As Double
        Dim l_TAMV As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim l_DTv As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        l_TAMV.Connection = GetConnection
        ' The master flag narrows the lookup together with the date and master ID. The first row's
        ' MarketValueFC is returned as a Double, or 0 when there is none.
        l_DTv = l_TAMV.GetDataByHistoryDateNMasterID(v_dtHistoryDate, v_sMasterID, v_iMasterFlag)
        If l_DTv.Rows.Count > 0 Then
            Return CDbl(l_DTv(0).MarketValueFC)
        Else Return 0
        End If
    End Function

    Public Shared Function GetIndexFlag(ByVal v_sIndex As String) As String
        Dim l_TAIdx As New dsSDFRateRefTableAdapters.BoDORDAVIOIndexSdfTableAdapter
        Dim l_DTIdx As New DsSDFRateRef.BoDORDAVIOIndexSdfDataTable
        l_TAIdx.Connection = GetConnection
        ' Returns the first row's IndexFlag. An unknown benchmark falls through to "A", so
        ' PerfAttrProcess treats it as its own asset-class index with weight 1.
        l_DTIdx = l_TAIdx.GetDataByBenchMark(v_sIndex)
        If l_DTIdx.Rows.Count > 0 Then
            Return l_DTIdx(0).IndexFlag

        End If
        Return "A"
    End Function
End Class
End Namespace
