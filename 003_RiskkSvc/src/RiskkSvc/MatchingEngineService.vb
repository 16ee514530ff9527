' Exposes a WCF service whose operations are thin pass-throughs to typed dataset table adapters or
' to ClassIntegration, covering trade position rows, external-to-local stock and fund code maps,
' portfolio holding file-load tables, upload column maps and a matched-trade report. Each
' adapter-backed method points its adapter at the connection from RiskkCommon.GetConnection and
' then runs one named query or one Update. Data therefore passes from the caller's DataTable
' straight to the database and back, with no business logic here beyond row routing in the upload
' method. Writes rely on each row's RowState. Three setting updates also write an audit record
' through ClassAudit before saving.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports Renci.SshNet
Imports RiskkSvc.DsProGenBo
Imports RiskkSvc.DsProGenFo


Namespace RiskkSvc
''' <summary>
''' WCF service for PRILEDOR trade matching, code maps, portfolio holding file loads and the
''' matched-trade report. Each call creates its own table adapter and connection, so no state is
''' kept between calls.
''' </summary>
Public Class MatchingEngineService
    Implements IMatchingEngineService

#Region "PRILEDOR"
    ''' <summary>
    ''' Saves the caller's edited rows. Update sends an insert, update or delete for each row
    ''' according to its RowState and skips Unchanged rows. For example, a table holding 3 added
    ''' rows and 1 deleted row produces 3 inserts and 1 delete.
    ''' </summary>
    Sub UpdateFoPRILEDORPositionTrn(ByVal v_DT As FoPRILEDORPositionTrnDataTable) Implements IMatchingEngineService.UpdateFoPRILEDORPositionTrn
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        DA.Update(v_DT)
    End Sub


    Public Function GetFoPRILEDORPositionTrn() As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrn
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Runs the adapter's default query with no cycle, date or broker argument, unlike the
        ' filtered position reads below.
        Return DA.GetData
    End Function

    Public Function GetFoPRILEDORPositionTrnByNotMatch(ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrnByNotMatch
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Only the cycle is passed; which rows count as not matched is decided inside the
        ' GetDataByNotMatch_INT query.
        Return DA.GetDataByNotMatch_INT(v_iCycle)
    End Function

    Public Function GetFoPRILEDORPositionTrnByMatchTrade(ByVal v_sBrokerBIC As String, v_sClientBIC As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrnByMatchTrade
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Broker, client, stock, transaction code, fund and cycle reach GetDataByMatchStatus in
        ' this order. The query itself, not this method, decides how a match is judged.
        Return DA.GetDataByMatchStatus(v_sBrokerBIC, v_sClientBIC, v_sStockCode, v_sTrnCode, v_sFundCode, v_iCycle)
    End Function

    Public Sub DeleteFoPRILEDORPositionTrnByBrokerBIC(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) Implements IMatchingEngineService.DeleteFoPRILEDORPositionTrnByBrokerBIC
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Deletion is scoped by broker, trade date and cycle together. These are the same three
        ' keys GetFoPRILEDORPositionTrnByBIC_Date_Cycle reads by, so a caller can load exactly the
        ' set it is about to remove.
        DA.DeleteByBrokerBIC(v_sBrokerBIC, v_dtTradeDate, v_iCycle)
    End Sub

    Public Sub DeleteFoPRILEDORPositionTrnByUnMatched(ByVal v_dtTradeDate As Date, v_iCycle As Integer) Implements IMatchingEngineService.DeleteFoPRILEDORPositionTrnByUnMatched
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Takes no broker, so only trade date and cycle narrow the delete.
        ' GetFoPRILEDORPositionTrnByMatchedTrade_Cycle reads by the same two keys.
        DA.DeleteAllUnMatched(v_dtTradeDate, v_iCycle)
    End Sub

    Function GetFoPRILEDORPositionTrnByCTMID(ByVal v_sCTMID As String) As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrnByCTMID
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Looks rows up by PRILEDOR ID, the same key that UpdateRefNumber uses to set the
        ' reference number.
        Return DA.GetDataByCTMID(v_sCTMID)
    End Function

    Function GetFoPRILEDORPositionTrnByBIC_Date_Cycle(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrnByBIC_Date_Cycle
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataByBIC_Date_Cycle(v_sBrokerBIC, v_dtTradeDate, v_iCycle)
    End Function

    Function GetFoPRILEDORPositionTrnByMatchedTrade_Cycle(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrnByMatchedTrade_Cycle
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataByMatchedTrade_Cycle(v_dtTradeDate, v_iCycle)
    End Function

    Public Function GetFoPRILEDORPositionTrnByBrokerBIC_TradeDate_All(v_sBrokerBIC As String, v_dtTradeDate As Date, v_iCycle As Integer) As FoPRILEDORPositionTrnDataTable Implements IMatchingEngineService.GetFoPRILEDORPositionTrnByBrokerBIC_TradeDate_All
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Uses the same broker, date and cycle keys as GetFoPRILEDORPositionTrnByBIC_Date_Cycle,
        ' but through a separate adapter query, so the two may return different row sets.
        Return DA.GetDataByBroker_TradeDate_All(v_sBrokerBIC, v_dtTradeDate, v_iCycle)
    End Function

    ''' <summary>
    ''' The reference number is set through v_sqCTMID, so an unknown PRILEDOR ID changes nothing and
    ''' raises no error.
    ''' </summary>
    Public Sub UpdateRefNumber(v_sRefNumber As String, v_sqCTMID As String) Implements IMatchingEngineService.UpdateRefNumber
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORPositionTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        DA.UpdateRefNumber(v_sRefNumber, v_sqCTMID)
    End Sub

    Function GetStockLocalCodeByExtCode(ByVal v_sExtCode As String) As String Implements IMatchingEngineService.GetStockLocalCodeByExtCode
        ' Delegates to ClassIntegration instead of a table adapter, so no connection is obtained
        ' in this method.
        Return ClassIntegration.GetStockLocalCodeByExtCode(v_sExtCode)
    End Function

    Public Function GetExtCodeByLocalCodeAndSourceType(v_sLocalCode As String, v_sSourceType As String) As String Implements IMatchingEngineService.GetExtCodeByLocalCodeAndSourceType
        ' The arguments are passed in the reverse order of this method's own parameters, because
        ' the callee takes the source type first and the local code second.
        Return ClassIntegration.GetMapStockCodeBySource_LocalCode(v_sSourceType, v_sLocalCode)
    End Function

    Function GetFoPRILEDORMapStockPdf() As FoPRILEDORMapStockPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapStockPdf
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Reads the stock map across all source types; GetFoPRILEDORMapStockBySourceType narrows
        ' it to one.
        Return DA.GetData()
    End Function

    Public Function GetFoPRILEDORMapStockByExtCode(v_sExtCode As String) As FoPRILEDORMapStockPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapStockByExtCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataByExtCode(v_sExtCode)
    End Function

    Public Function GetFoPRILEDORMapStockBySourceType(v_sSourceType As String) As FoPRILEDORMapStockPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapStockBySourceType
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataBySourceType(v_sSourceType)
    End Function

    Sub UpdateFoPRILEDORMapStockPdf(ByVal DT As FoPRILEDORMapStockPdfDataTable) Implements IMatchingEngineService.UpdateFoPRILEDORMapStockPdf
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' The audit call comes first. Once Update succeeds, the rows' states are reset to
        ' Unchanged, so pending inserts, edits and deletions can only be told apart before the
        ' save.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, DA, "", DT)
        DA.Update(DT)
    End Sub

    Public Function GetFoPRILEDORMapStockByLocalCode(v_sLocalCode As String) As FoPRILEDORMapStockPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapStockByLocalCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetYAHOODataByLocalCode(v_sLocalCode)
    End Function

    Public Sub DeleteFoPRILEDORMapStockByExtCode(v_sExtCode As String) Implements IMatchingEngineService.DeleteFoPRILEDORMapStockByExtCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Only the external code is passed, so this call cannot narrow the delete by source type
        ' or local code.
        DA.DeleteByExtCode(v_sExtCode)
    End Sub

    Public Sub InsertFoPRILEDORMapStock(v_sExtCode As String, v_sLocalCode As String, v_sSourceType As String, v_sKeyInDate As Date, v_sKeyInBy As String) Implements IMatchingEngineService.InsertFoPRILEDORMapStock
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Inserts one row through the adapter's InsertData query rather than a DataTable Update.
        ' Unlike UpdateFoPRILEDORMapStockPdf, no ClassAudit call is made here.
        DA.InsertData(v_sExtCode, v_sLocalCode, v_sSourceType, v_sKeyInDate, v_sKeyInBy)
    End Sub

    Function GetNorrotorCashMappingCode() As FoPRILEDORMapStockPdfDataTable Implements IMatchingEngineService.GetNorrotorCashMappingCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Returns a stock-map typed table; which rows qualify is decided entirely by the adapter's
        ' GetNorrotorCashMappingCode query.
        Return DA.GetNorrotorCashMappingCode
    End Function

    Public Function GetFundLocalCodeByExtCode(ByVal v_sExtCode As String) As String Implements IMatchingEngineService.GetFundLocalCodeByExtCode
        Dim DT As New FoPRILEDORMapFundPdfDataTable
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        DT = DA.GetDataByExtCode(v_sExtCode)
        ' Only the first matching row is used. If two rows share one external code, DT(0) supplies
        ' the answer and the others are ignored.
        If DT.Rows.Count > 0 Then
            Return DT(0).qLocalCode
        End If
        ' No match returns the literal "N/A" rather than Nothing, so an unmapped external code
        ' reaches the caller as "N/A" and must be tested for as that string.
        Return "N/A"
    End Function

    Function GetFoPRILEDORMapFundPdf() As FoPRILEDORMapFundPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapFundPdf
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetData()
    End Function

    Public Function GetFoPRILEDORMapFundPdfByExtCode(v_sExtCode As String) As FoPRILEDORMapFundPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapFundPdfByExtCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataByExtCode(v_sExtCode)
    End Function

    Public Sub UpdateFoPRILEDORMapFundPdf(ByVal DT As FoPRILEDORMapFundPdfDataTable) Implements IMatchingEngineService.UpdateFoPRILEDORMapFundPdf
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Follows the same audit-then-save order as UpdateFoPRILEDORMapStockPdf, for the same
        ' RowState reason.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, DA, "", DT)
        DA.Update(DT)

    End Sub

    Public Function GetFoPRILEDORMapFundPdfByLocalCode(v_sLocalCode As String) As FoPRILEDORMapFundPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapFundPdfByLocalCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Reads the fund map by local code alone; GetFoPRILEDORMapFundPdfBySourceType_LocalCode
        ' adds a source-type filter.
        Return DA.GetDataByLocalCode(v_sLocalCode)
    End Function

    ''' <summary>
    ''' Saves an uploaded list of code mappings. Rows whose Type is "Fund" go to the fund map with
    ''' source type "PRILEDOR". Every other Type, including blank or misspelled ones, goes to the stock
    ''' map as "ISIN". Input columns Type, Code and Value must exist. An empty input writes nothing
    ''' and still returns True.
    ''' </summary>
    Public Function UploadFoPRILEDORMapFundandStock(ByVal v_sDT As DataTable, ByVal v_sUser As String) As Boolean _
        Implements IMatchingEngineService.UploadFoPRILEDORMapFundandStock
        ' The fund and stock adapters each get their own connection, so the two saves below run as
        ' separate database calls.
        Dim DA_Fund As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA_Fund.Connection = RiskkCommon.GetConnection()
        Dim DA_Stock As New DsProGenFoTableAdapters.FoPRILEDORMapStockPdfTableAdapter
        DA_Stock.Connection = RiskkCommon.GetConnection()
        Dim DT_Fund As New FoPRILEDORMapFundPdfDataTable
        Dim DT_Stock As New FoPRILEDORMapStockPdfDataTable
        If v_sDT.Rows.Count > 0 Then
            For i As Integer = 0 To v_sDT.Rows.Count - 1
                ' The cell is compared with "Fund" exactly. For example, upload rows Fund/F1/L1
                ' and Stock/S1/L2 put F1→L1 in the fund map and S1→L2 in the stock map.
                If v_sDT(i).Item("Type") = "Fund" Then
                    Dim drNew As FoPRILEDORMapFundPdfRow = DT_Fund.NewFoPRILEDORMapFundPdfRow
                    drNew.qExtCode = v_sDT(i).Item("Code")
                    drNew.qLocalCode = v_sDT(i).Item("Value")
                    drNew.SourceType = "PRILEDOR"
                    ' Both maps take KeyInDate from the global g_dtDefaultDate rather than the
                    ' current time, and KeyInBy from v_sUser.
                    drNew.KeyInDate = g_dtDefaultDate
                    drNew.KeyInBy = v_sUser
                    DT_Fund.Rows.Add(drNew)
                Else
                    Dim drNew As FoPRILEDORMapStockPdfRow = DT_Stock.NewFoPRILEDORMapStockPdfRow
                    drNew.qExtCode = v_sDT(i).Item("Code")
                    drNew.qLocalCode = v_sDT(i).Item("Value")
                    drNew.SourceType = "ISIN"
                    drNew.KeyInDate = g_dtDefaultDate
                    drNew.KeyInBy = v_sUser
                    DT_Stock.Rows.Add(drNew)
                End If

            Next
        End If

        ' Every new row is in the Added state, so Update issues only inserts. The count checks
        ' skip the database call when a table is empty. The fund save runs first, so if it throws,
        ' the stock rows are never written and True is not returned.
        If DT_Fund.Rows.Count > 0 Then
            DA_Fund.Update(DT_Fund)
        End If

        If DT_Stock.Rows.Count > 0 Then
            DA_Stock.Update(DT_Stock)
        End If
        ' True is the only value returned; a failure surfaces as an exception, never as False.
        Return True
    End Function

    Public Function GetFoPRILEDORMapFundPdfBySourceType_LocalCode(v_sSourceType As String, v_sLocalCode As String) As FoPRILEDORMapFundPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapFundPdfBySourceType_LocalCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataBySourceType_LocalCode(v_sSourceType, v_sLocalCode)
    End Function

    Public Function GetFoPRILEDORMapFundPdfBySourceType_ExtCode(v_sSourceType As String, v_sExtCode As String) As FoPRILEDORMapFundPdfDataTable Implements IMatchingEngineService.GetFoPRILEDORMapFundPdfBySourceType_ExtCode
        Dim DA As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetDataBySourceType_ExtCode(v_sSourceType, v_sExtCode)
    End Function

#End Region

#Region "Fileload"
    Function GetPortHoldingMatchByCP(v_dtValueDate As Date, v_sCPCode As String, v_sFundCode As String) As spGetPortHoldingMatchDataTable Implements IMatchingEngineService.GetPortHoldingMatchByCP
        Dim DA As New DsProGenBoTableAdapters.spGetPortHoldingMatchTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' g_CompanyID comes from a global rather than the request, so callers supply only value
        ' date, counterparty and fund. The company is never taken from the caller.
        Return DA.GetData(v_dtValueDate, v_sCPCode, g_CompanyID, v_sFundCode)
    End Function

    Sub DeleteAllExtRec() Implements IMatchingEngineService.DeleteAllExtRec
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMTempTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' DeleteAllData takes no arguments, so this call cannot be limited to one counterparty or
        ' fund.
        DA.DeleteAllData()
    End Sub

    Public Sub UpdatePHMExtRec(ByVal v_DT As BoAAAPHMTempTrnDataTable) Implements IMatchingEngineService.UpdatePHMExtRec
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMTempTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Writes to the same BoAAAPHMTempTrn table that DeleteAllExtRec clears, through a separate
        ' adapter and connection.
        DA.Update(v_DT)
    End Sub

    Function GetPHMSettLegByCPCode(ByVal v_sCPCode As String) As dsSDFSystem.pBoAAAPHMSettLegSelectByCPCodeDataTable Implements IMatchingEngineService.GetPHMSettLegByCPCode
        Dim DA As New dsSDFSystemTableAdapters.pBoAAAPHMSettLegSelectByCPCodeTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Reads the settlement legs for one counterparty, the same set that UpdatePHMSettLeg
        ' replaces.
        Return DA.GetData(v_sCPCode)
    End Function

    Sub UpdatePHMSettLeg(ByVal v_sCPCode As String, ByVal v_DT As dsSDFSystem.BoAAAPHMSettleLegSdfDataTable) Implements IMatchingEngineService.UpdatePHMSettLeg
        Dim DA As New dsSDFSystemTableAdapters.BoAAAPHMSettleLegSdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' The delete is logged as "DELETE", with the counterparty code as its key, before it runs.
        ' The replacement rows are then logged and saved.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, DA, "DELETE", Nothing, New String() {v_sCPCode})
        ' Removing this counterparty's existing legs first means the rows in v_DT, inserted by
        ' Update when they are Added, become its whole set. Only v_sCPCode is given to the delete.
        DA.DeleteByCPCode(v_sCPCode)
        ClassAudit.AuditLog(ClassAudit.Category.Setting, DA, "", v_DT)
        DA.Update(v_DT)
    End Sub

    Public Sub UpdatePHMTrn(ByVal v_DT As BoAAAPHMTrnDataTable) Implements IMatchingEngineService.UpdatePHMTrn
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Saves to the main BoAAAPHMTrn table, which GetPHMTable reads and DeleteAll clears; it is
        ' distinct from the temp table used by UpdatePHMExtRec.
        DA.Update(v_DT)
    End Sub

    Sub DeleteAll() Implements IMatchingEngineService.DeleteAll
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Acts on BoAAAPHMTrn, not the temp table that DeleteAllExtRec empties, and passes no
        ' filter argument.
        DA.DeleteAllData()
    End Sub


    Function GetDataByCPCode(ByVal v_sCPCode As String) As BoAAAPHMExcelColDataTable Implements IMatchingEngineService.GetDataByCPCode
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMExcelColTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Returns the column layout rows for one counterparty; GetPHMExcelCol returns them for
        ' every counterparty.
        Return DA.GetDataByCPCode(v_sCPCode)
    End Function

    Sub UpdatePHMExcelCol(ByVal v_DT As BoAAAPHMExcelColDataTable) Implements IMatchingEngineService.UpdatePHMExcelCol
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMExcelColTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Column layout edits are saved without a ClassAudit call, unlike the settlement-leg
        ' update.
        DA.Update(v_DT)
    End Sub

    Public Function GetPHMExcelCol() As BoAAAPHMExcelColDataTable Implements IMatchingEngineService.GetPHMExcelCol
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMExcelColTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetData
    End Function


    Function GetPHMTable() As BoAAAPHMTrnDataTable Implements IMatchingEngineService.GetPHMTable
        Dim DA As New DsProGenBoTableAdapters.BoAAAPHMTrnTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Reads back the rows saved by UpdatePHMTrn, with no filter.
        Return DA.GetData
    End Function

#End Region

#Region "Fileload Map"

    Sub UpdateUploadMap(ByVal v_DT As FoDORDAVIOUploadMapSdfDataTable) Implements IMatchingEngineService.UpdateUploadMap
        Dim DA As New DsProGenFoTableAdapters.FoDORDAVIOUploadMapSdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Saves upload map rows by RowState, as in the other Update calls; no audit record is
        ' written.
        DA.Update(v_DT)
    End Sub

    Function GetMapDataBySourceID(ByVal v_sSourceID As String) As FoDORDAVIOUploadMapSdfDataTable Implements _
        IMatchingEngineService.GetMapDataBySourceID
        Dim DA As New DsProGenFoTableAdapters.FoDORDAVIOUploadMapSdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' Map rows for one source ID. The source IDs themselves are listed by GetSourceIDTable,
        ' which reads a separate table.
        Return DA.GetMapDataBySourceID(v_sSourceID)
    End Function

    Function GetSourceIDTable() As FoDORDAVIOUploadSourceIDSdfDataTable Implements IMatchingEngineService.GetSourceIDTable
        Dim DA As New DsProGenFoTableAdapters.FoDORDAVIOUploadSourceIDSdfTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        Return DA.GetData
    End Function

#End Region

#Region "Trading Report"
    Function PRILEDORMatchedTradeReport(v_iCycle As Integer, v_dtTradeDate As Date) As PRILEDORMatchedTradeRptDataTable Implements IMatchingEngineService.PRILEDORMatchedTradeReport
        Dim DA As New DsProGenFoTableAdapters.PRILEDORMatchedTradeRptTableAdapter
        DA.Connection = RiskkCommon.GetConnection()
        ' This method and its query both take the cycle before the trade date, whereas the
        ' position methods above put the date first.
        Return DA.GetDataByCycleTradeDate(v_iCycle, v_dtTradeDate)
    End Function

#End Region

End Class
End Namespace
