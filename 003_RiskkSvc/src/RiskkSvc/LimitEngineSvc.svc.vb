' Exposes limit checks, breach approval records, veto checks, audit attributes and temporary
' working transactions as service operations. Most operations either forward to RiskkLimitEngine
' or create a new table adapter on each call, bound to RiskkCommon.GetConnection, and return its
' result. The class keeps no state between calls. A few operations compute locally: the price
' limit chooses a maximum or minimum by trade side, the dealer limit turns a sentinel amount into
' a flag, and the SBL unit limit adds a holding-based cap to units already lent. Each Update
' operation writes a table only when it has rows.
Imports ValmeLor
Imports System.ServiceModel.Activation
Imports RiskkSvc.DsProRskMo
Imports RiskkSvc.DsProRskMoTableAdapters
Imports DevExpress.Utils
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.HttpContext
Imports System.ServiceModel
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Office
Namespace RiskkSvc
''' <summary>
''' Has no fields. Every operation builds its own adapter or delegates to a shared module, so calls
''' do not depend on each other and need no particular order.
''' </summary>
Public Class LimitEngineService
    Implements ILimitEngineService
#Region "--- FUNCTIONS & PROCEDURES IN RiskkCommon.GetLimit_xxx ---"
    ''' <summary>
    ''' The engine takes four more trailing arguments that callers cannot supply here; they are
    ''' fixed to Nothing, two empty strings and 0. r_LimitFlag and r_dThreshold are ByRef, so any
    ''' values the engine assigns to them reach the caller.
    ''' </summary>
    Function GetLimit(ByRef r_LimitFlag As Boolean, ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_strTrnMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, Optional ByVal iCashLimit As Integer = 1, Optional ByRef r_dThreshold As Double = 0) As Double Implements ILimitEngineService.GetLimit
        Return RiskkLimitEngine.GetLimit(r_LimitFlag, v_strFundCode, v_strStockCode, v_strTrnMode, v_strOrderAllo, v_iSettleLeg, iCashLimit, r_dThreshold, Nothing, String.Empty, String.Empty, 0)
    End Function

    ''' <summary>
    ''' Passes everything through unchanged, including the optional defaults of a cash limit of 1
    ''' and a transaction price of 0.
    ''' </summary>
    Function GetLimitDetails(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTranMode As String, ByVal v_sOrderAllo As String, ByVal v_iSettleLeg As Integer, Optional ByVal v_iCashLimit As Integer = 1, Optional ByVal v_dTranPrice As Double = 0) As DsProRskMo.sp_LimitEngineDataTable Implements ILimitEngineService.GetLimitDetails
        Return RiskkLimitEngine.GetLimitDetails(v_sFundCode, v_sStockCode, v_sTranMode, v_sOrderAllo, v_iSettleLeg, v_iCashLimit, v_dTranPrice)
    End Function

    Function GetLimit_Batch(ByVal v_OrderAllo As String, ByVal v_dTotalProceed As Double) As DsProRskMo.sp_LimitEngineDataTable Implements ILimitEngineService.GetLimit_Batch
        Return RiskkLimitEngine.GetLimit_Batch(v_OrderAllo, v_dTotalProceed)
    End Function

    ''' <summary>
    ''' The table is ByRef, so if the engine replaces the reference, the caller sees the new table.
    ''' </summary>
    Sub GetLimit_Batch_Cash(ByRef v_DataTable As DataTable) Implements ILimitEngineService.GetLimit_Batch_Cash
        RiskkLimitEngine.GetLimit_Batch_Cash(v_DataTable)
    End Sub

    ''' <summary>
    ''' The four ByRef outputs (veto, tenor, threshold and rule maximum) are forwarded ByRef, so the
    ''' engine's assignments pass back to the caller.
    ''' </summary>
    Sub GetLimit_Cash(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef v_sVeto As String, ByRef v_iLimitTenor As Integer, ByRef v_dLimitThreshold As Double, ByRef v_dLimitRuleMax As Double, ByVal v_sTempTranID As String) Implements ILimitEngineService.GetLimit_Cash
        RiskkLimitEngine.GetLimit_Cash(v_sFundCode, v_sStockCode, v_sVeto, v_iLimitTenor, v_dLimitThreshold, v_dLimitRuleMax, v_sTempTranID)
    End Sub
#End Region

#Region "--- GetBreachDetails_Transaction & GetBreachDetails_DataTable ---"
    ''' <summary>
    ''' The engine takes one more trailing argument, which is always 0 from this entry point.
    ''' </summary>
    Function GetBreachDetails_Transaction(ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_dTranAmount As Double, ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_iCashFlag As Integer, ByVal v_sTempTranID As String) As DataTable Implements ILimitEngineService.GetBreachDetails_Transaction
        Return RiskkLimitEngine.GetBreachDetails_Transaction(v_strFundCode, v_strStockCode, v_dTranAmount, v_strTranMode, v_strOrderAllo, v_iSettleLeg, v_iCashFlag, v_sTempTranID, 0)
    End Function

    Function GetBreachDetails_DataTable(ByVal v_DT As DataTable, ByVal v_strStockCode As String, ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_sProductType As String) As DataTable Implements ILimitEngineService.GetBreachDetails_DataTable
        Return RiskkLimitEngine.GetBreachDetails_DataTable(v_DT, v_strStockCode, v_strTranMode, v_strOrderAllo, v_iSettleLeg, v_sProductType)
    End Function
#End Region

#Region "--- PROPOSED TICKET AMOUNT ---"

    ''' <summary>
    ''' The adapter's parameter order (type, fund, stock, dealer, counterparty, order allocation)
    ''' differs from this method's own order. Keep the mapping aligned if either signature changes.
    ''' </summary>
    Function GetDealerFOTotal(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sType As String, ByVal v_sDealer As String, ByVal v_sOrderAllo As String) As Double Implements ILimitEngineService.GetDealerFOTotal
        Return New sp_LimitEngineTableAdapter() With {.Connection = RiskkCommon.GetConnection}.GetDealerFOTotal(v_sType, v_sFundCode, v_sStockCode, v_sDealer, v_sCPCode, v_sOrderAllo)
    End Function

    Function GetPriceLimitByStock_TranType(ByVal v_sStockCode As String, ByVal v_sTranType As String) As Double Implements ILimitEngineService.GetPriceLimitByStock_TranType
        Dim dtGetPriceLimit As New dsSDFCompliance._Limit_PriceLimitSdfDataTable
        ' Reads the active price-limit rows for the stock. Only the first row returned is used
        ' below.
        dtGetPriceLimit = New dsSDFComplianceTableAdapters._Limit_PriceLimitSdfTableAdapter With {.Connection = RiskkCommon.GetConnection}.GetDataByStockCode_Active(v_sStockCode)
        If dtGetPriceLimit.Rows.Count > 0 Then
            ' UCase makes "b" and "B" both select the buy-side MAX_Price. Any other value, such as
            ' "S", "s" or an empty string, selects MIN_Price. For example, with MAX_Price 12.5 and
            ' MIN_Price 9.8, "b" returns 12.5 and "S" returns 9.8.
            If UCase(v_sTranType) = "B" Then
                GetPriceLimitByStock_TranType = dtGetPriceLimit.Item(0).MAX_Price
            Else
                GetPriceLimitByStock_TranType = dtGetPriceLimit.Item(0).MIN_Price
            End If
        Else
            ' Returns -1 when the stock has no active row, so callers can tell this case apart
            ' from a price that was found.
            GetPriceLimitByStock_TranType = -1
        End If
    End Function
#End Region

    Function GetTenorLimit(ByVal v_sFundCode As String, ByVal v_sProductType As String) As Integer Implements ILimitEngineService.GetTenorLimit
        Return RiskkLimitEngine.GetTenorLimit(v_sFundCode, v_sProductType)
    End Function
    ''' <summary>
    ''' The dealer is not a parameter. It comes from the caller's WCF security identity, so this
    ''' works only when a ServiceSecurityContext is present.
    ''' </summary>
    Function GetDealerLimit(ByRef v_bLimitFlag As Boolean, ByVal v_sStockCode As String, ByVal v_sOrderAllo As String) As Double Implements ILimitEngineService.GetDealerLimit
        Dim taDealerLimit As New sp_LimitEngine_DealerLimitTableAdapter
        Dim dtDealerLimit As New sp_LimitEngine_DealerLimitDataTable

        taDealerLimit.Connection = RiskkCommon.GetConnection
        dtDealerLimit = taDealerLimit.GetData(System.ServiceModel.ServiceSecurityContext.Current.PrimaryIdentity.Name, v_sStockCode, v_sOrderAllo)

        ' An available limit of exactly 1000000000000 is treated as "no limit". The flag is set
        ' False and that same amount is returned. Only the first row of the result is read.
        If dtDealerLimit(0).AvailableLimit = 1000000000000D Then
            v_bLimitFlag = False
            GetDealerLimit = 1000000000000
        Else
            v_bLimitFlag = True
            ' For any other amount the flag is set True, and the stored value is converted to
            ' Double with CDbl.
            GetDealerLimit = CDbl(dtDealerLimit(0).AvailableLimit)
        End If
    End Function
    ''' <summary>
    ''' The trade date is ByRef and is passed by reference to the engine, so any change the engine
    ''' makes to it is seen by the caller.
    ''' </summary>
    Public Function GetDealerLimit_SBL(ByRef v_dtTradeDate As Date, ByVal v_sDealer As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As Double Implements ILimitEngineService.GetDealerLimit_SBL
        GetDealerLimit_SBL = RiskkLimitEngine.GetDealerLimit_SBL(v_dtTradeDate, v_sDealer, v_sStockCode, v_sCPCode)
    End Function
    ''' <summary>
    ''' Result = round(fund SBL unit limit × current holding, 2) + total SBL units for the fund and
    ''' stock. For example, a Limit_MAX of 0.2 with a holding of 10,000 gives a cap of 2,000; adding
    ''' 500 SBL units gives 2,500.
    ''' </summary>
    Public Function GetSBLUnitLimitByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double Implements ILimitEngineService.GetSBLUnitLimitByFundStock
        Dim dblTotalSBLUnit As Double
        Dim dblCappedAtHolding As Double
        Dim dblHolding As Double
        Dim dblFundSBLUnitLimit As Double
        Dim dtGetSBLUnit As New dsSDFCompliance._Limit_FundLimitTypeDataTable

        ' Starts at 0, so a fund with no SBLUNITLIMIT row gets a cap of 0, and the result is just
        ' the total SBL units.
        dblFundSBLUnitLimit = 0

        dtGetSBLUnit = New dsSDFComplianceTableAdapters._Limit_FundLimitTypeTableAdapter With {.Connection = RiskkCommon.GetConnection}.GetDataByFundCode_LimitType(v_sFundCode, "SBLUNITLIMIT")

        If dtGetSBLUnit.Rows.Count > 0 Then
            ' Limit_MAX is used as a multiplier on the holding, not as an absolute unit count.
            ' Only the first matching row counts.
            dblFundSBLUnitLimit = dtGetSBLUnit.Item(0).Limit_MAX
        End If
        dblHolding = ClassRadarStock.GetCurrentHolding(v_sFundCode, v_sStockCode, False)
        ' Rounded to two decimals before the total SBL units are added.
        dblCappedAtHolding = Math.Round(dblFundSBLUnitLimit * dblHolding, 2)

        dblTotalSBLUnit = RiskkUtility.GetTotalSBLUnit(v_sFundCode, v_sStockCode)

        GetSBLUnitLimitByFundStock = dblCappedAtHolding + dblTotalSBLUnit
    End Function

#Region "--- BREACH APPROVAL RELATED ---"
    ''' <summary>
    ''' An empty table is skipped, so no adapter or connection is created. Otherwise the adapter's
    ''' Update writes each row according to its RowState (added, modified or deleted).
    ''' </summary>
    Sub UpdateBreachAprTrn(ByVal DT As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable) Implements ILimitEngineService.UpdateBreachAprTrn
        If DT.Rows.Count > 0 Then
            Call New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.Update(DT)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as UpdateBreachAprTrn, applied to the breach detail table.
    ''' </summary>
    Sub UpdateBreachDetailTrn(ByVal DT As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable) Implements ILimitEngineService.UpdateBreachDetailTrn
        If DT.Rows.Count > 0 Then
            Call New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.Update(DT)
        End If
    End Sub
    Function GetBreachAprTrnByProductType(ByVal v_strProductType As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable Implements ILimitEngineService.GetBreachAprTrnByProductType
        Return New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByProductType(v_strProductType)
    End Function
    Function GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(ByVal v_sDealer As String, ByVal v_sComplianceAssetClass As String, ByVal v_sBreachType As String, ByVal v_sApprovalFlag As String, ByVal v_sType As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable Implements ILimitEngineService.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType
        ' The trade date is not supplied by the caller. It is always the business date from
        ' RiskkUtility.GetBoBizDate(0, 0), so this only queries requests for that date.
        Return New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByAdditionalLimitRequestByDealer_AssetClass_Type(RiskkUtility.GetBoBizDate(0, 0), v_sDealer, v_sComplianceAssetClass, v_sBreachType, v_sApprovalFlag, v_sType)
    End Function
    Function GetBreachAprTrnByAdditionalLimitRequestList(ByVal v_dtTradeDate As Date) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable Implements ILimitEngineService.GetBreachAprTrnByAdditionalLimitRequestList
        Return New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByAdditionalLimitRequestListByTradeDate(v_dtTradeDate)
    End Function
    Function GetBreachAprTrnByProductType_TradeDate(ByVal v_strProductType As String, ByVal v_dtTradeDate As Date) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable Implements ILimitEngineService.GetBreachAprTrnByProductType_TradeDate
        ' The adapter takes the trade date first and the product type second, the reverse of this
        ' method's parameters.
        Return New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByProductType_TradeDate(v_dtTradeDate, v_strProductType)
    End Function
    Function GetBreachAprTrnByBreachID(ByVal v_strBreachID As String) As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable Implements ILimitEngineService.GetBreachAprTrnByBreachID
        Return New DsProRskMoTableAdapters._FoDORDAVIOBreachAprTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByBreachID(v_strBreachID)
    End Function
    Function GetBreachDetailByBreachID(ByVal v_strBreachID As String) As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable Implements ILimitEngineService.GetBreachDetailByBreachID
        Return New DsProRskMoTableAdapters._FoDORDAVIOBreachDetailTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByBreachID(v_strBreachID)
    End Function
#End Region

    Function GetVetoByFundStock(ByVal FundCode As String, ByVal StockCode As String, ByRef Veto As String, ByVal ProductType As String) As Boolean Implements ILimitEngineService.GetVetoByFundStock
        ' Veto is ByRef and is filled by VetoChecking. Short sell is fixed to False here, as is
        ' the final flag.
        Return RiskkLimitEngine.VetoChecking(FundCode, StockCode, Veto, ProductType, False, False)
    End Function

    Function GetVetoByFundStockWithSS(ByVal FundCode As String, ByVal StockCode As String, ByRef Veto As String, ByVal ov_bShortSell As Boolean, ByVal ProductType As String) As Boolean Implements ILimitEngineService.GetVetoByFundStockWithSS
        ' Same check as GetVetoByFundStock, except that the caller chooses the short-sell flag;
        ' the final flag stays False.
        Return RiskkLimitEngine.VetoChecking(FundCode, StockCode, Veto, ProductType, ov_bShortSell, False)
    End Function

#Region "--- RADAR AUDIT ATTRIBUTES ---"
    Function GetRadarAuditTrn(ByVal CompanyID As String) As DsProGenBo._RadarAuditTrnDataTable Implements ILimitEngineService.GetRadarAuditTrn
        Return New DsProGenBoTableAdapters._RadarAuditTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByCo_ID(CompanyID)
    End Function

    ''' <summary>
    ''' Runs the attribute-generation procedure for the given process number. The returned table is
    ''' not used, and the method returns True whenever the call does not throw.
    ''' </summary>
    Function GenRadarAuditAttributes(ByVal intProceess As Integer) As Boolean Implements ILimitEngineService.GenRadarAuditAttributes
        Dim dt As DsProRskMo.sp_RadarAuditGenAttributesDataTable
        dt = New DsProRskMoTableAdapters.sp_RadarAuditGenAttributesTableAdapter With {.Connection = RiskkCommon.GetConnection()}.GetDataAttributes(intProceess)
        Return True
    End Function
#End Region

#Region "--- FO TEMP WORKING TRN ---"
    ''' <summary>
    ''' Empty tables are skipped. Otherwise Update inserts, updates or deletes each row according to
    ''' its RowState.
    ''' </summary>
    Sub UpdateFoTempWorkingTrn(v_DT As FoTempWorkingTrnDataTable) Implements ILimitEngineService.UpdateFoTempWorkingTrn
        If v_DT.Rows.Count > 0 Then
            Call New FoTempWorkingTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.Update(v_DT)
        End If
    End Sub

    ''' <summary>
    ''' These lookups each return the working transactions matching one filter, read through a new
    ''' adapter on each call.
    ''' </summary>
    Function GetFoTempWorkingTrnBySectionID(ByVal v_sSectionID As String) As DsProRskMo.FoTempWorkingTrnDataTable Implements ILimitEngineService.GetFoTempWorkingTrnBySectionID
        Return New FoTempWorkingTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataBySectionID(v_sSectionID)
    End Function

    Function GetFoTempWorkingTrnByTempTrnID(ByVal v_sTempTrnID As String) As DsProRskMo.FoTempWorkingTrnDataTable Implements ILimitEngineService.GetFoTempWorkingTrnByTempTrnID
        Return New FoTempWorkingTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByTempTrnID(v_sTempTrnID)
    End Function

    Function GetFoTempWorkingTrnByProductType(ByVal v_sProductType As String) As DsProRskMo.FoTempWorkingTrnDataTable Implements ILimitEngineService.GetFoTempWorkingTrnByProductType
        Return New FoTempWorkingTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByProductType(v_sProductType)
    End Function

    Function GetFoTempWorkingTrnByUser(ByVal v_sUser As String) As DsProRskMo.FoTempWorkingTrnDataTable Implements ILimitEngineService.GetFoTempWorkingTrnByUser
        Return New FoTempWorkingTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataByUser(v_sUser)
    End Function

    ''' <summary>
    ''' Narrows a section's working transactions to a single fund and stock pair, with the arguments
    ''' passed in section, fund, stock order.
    ''' </summary>
    Function GetFoTempWorkingTrnBySectionID_Fund_Stock(ByVal v_sSectionID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProRskMo.FoTempWorkingTrnDataTable Implements ILimitEngineService.GetFoTempWorkingTrnBySectionID_Fund_Stock
        Return New FoTempWorkingTrnTableAdapter() With {.Connection = RiskkCommon.GetConnection()}.GetDataBySection_Fund_Stock(v_sSectionID, v_sFundCode, v_sStockCode)
    End Function
#End Region

End Class
End Namespace
