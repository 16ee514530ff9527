' Serves the portfolio operations of the WCF contract IRadarPortFolioService. Each operation
' either runs a typed table adapter query or update against the position, settlement, collateral,
' facility, GST and SPPI tables, or hands the call to a helper class such as ClassReverse,
' ClassIRS, ClassBond or ClassTransaction. Every adapter is created inside the method that uses it
' and is given RiskkCommon.GetConnection before its first query or Update, so the class holds no
' fields and keeps no state between calls. Shared values come from the module-level g_CompanyID,
' which is sent first to several queries, and G_dtSysNow, which is passed to some updates. Data
' travels as typed DataTables: callers fetch a table, edit its rows and send it back to an Update
' or Add method, where the adapter writes only rows whose state has changed. Two methods take
' free-form "Name|Value" strings and turn them into stored procedure arguments.
Imports System.ServiceModel

Namespace RiskkSvc
''' <summary>
''' Each public member is tied to its contract operation through its own Implements clause. Renaming
''' a method here therefore leaves the operation name that clients call unchanged, but changing a
''' signature breaks the contract.
''' </summary>
Public Class RadarPortFolioService
    Implements IRadarPortFolioService

#Region "All Product"
    ''' <summary>
    ''' Looks up instruction rows through the adapter's GetDataByID query and returns the filled
    ''' typed table as is. An ID that matches nothing gives an empty table, not an error.
    ''' </summary>
    Public Function GetFoDORDAVIOInstructionTrnByID(ByVal v_sID As String) As DsProGenFo.FoDORDAVIOInstructionTrnDataTable Implements IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByID
        Dim taDORDAVIOInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter()
        taDORDAVIOInstruction.Connection = RiskkCommon.GetConnection
        Dim dtTemp As DsProGenFo.FoDORDAVIOInstructionTrnDataTable = taDORDAVIOInstruction.GetDataByID(v_sID)
        Return dtTemp
    End Function

    ''' <summary>
    ''' GetData takes no arguments, so this returns whatever the adapter's default query selects,
    ''' with no filter added here.
    ''' </summary>
    Public Function GetFoDORDAVIOInstructionTrn() As DsProGenFo.FoDORDAVIOInstructionTrnDataTable Implements IRadarPortFolioService.GetFoDORDAVIOInstructionTrn
        Dim taDORDAVIOInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter()
        taDORDAVIOInstruction.Connection = RiskkCommon.GetConnection
        Dim dtTemp As DsProGenFo.FoDORDAVIOInstructionTrnDataTable = taDORDAVIOInstruction.GetData()
        Return dtTemp
    End Function

    ''' <summary>
    ''' Unlike its neighbours, this returns an untyped DataTable built by
    ''' ClassInstruction.GetInstructionListByProductType. Rows meant for
    ''' UpdateFoDORDAVIOInstructionTrn must come from one of the typed getters instead.
    ''' </summary>
    Public Function GetFoDORDAVIOInstructionTrnByProductType(ByVal v_sProductType As String) As DataTable Implements IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByProductType
        Dim dtTemp As DataTable = ClassInstruction.GetInstructionListByProductType(v_sProductType)
        Return dtTemp
    End Function

    ''' <summary>
    ''' Saves the caller's edited table in a single Update call. Added, modified and deleted rows
    ''' become inserts, updates and deletes, unchanged rows are skipped, and an empty table writes
    ''' nothing.
    ''' </summary>
    Public Sub UpdateFoDORDAVIOInstructionTrn(ByVal v_DT As DsProGenFo.FoDORDAVIOInstructionTrnDataTable) Implements IRadarPortFolioService.UpdateFoDORDAVIOInstructionTrn
        Dim taDORDAVIOInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter()
        taDORDAVIOInstruction.Connection = RiskkCommon.GetConnection
        taDORDAVIOInstruction.Update(v_DT)
    End Sub

    ''' <summary>
    ''' GetDataByStatus receives no arguments, so the status it filters on is fixed inside the
    ''' adapter query, not chosen by the caller.
    ''' </summary>
    Public Function GetFoDORDAVIOInstructionTrnByStatus() As DsProGenFo.FoDORDAVIOInstructionTrnDataTable Implements IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByStatus
        Dim taDORDAVIOInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter()
        taDORDAVIOInstruction.Connection = RiskkCommon.GetConnection
        Dim dtTemp As DsProGenFo.FoDORDAVIOInstructionTrnDataTable = taDORDAVIOInstruction.GetDataByStatus()
        Return dtTemp
    End Function

    ''' <summary>
    ''' v_sMultipleID goes to GetDataByMultipleID as one string; how that string is broken into
    ''' separate IDs is decided by the query.
    ''' </summary>
    Public Function GetFoDORDAVIOInstructionTrnByMultipleID(ByVal v_sMultipleID As String) As DsProGenFo.FoDORDAVIOInstructionTrnDataTable Implements IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByMultipleID
        Dim taDORDAVIOInstruction As New DsProGenFoTableAdapters.FoDORDAVIOInstructionTrnTableAdapter()
        taDORDAVIOInstruction.Connection = RiskkCommon.GetConnection
        Dim dtTemp As DsProGenFo.FoDORDAVIOInstructionTrnDataTable = taDORDAVIOInstruction.GetDataByMultipleID(v_sMultipleID)
        Return dtTemp
    End Function

#End Region


#Region "Bond"
    ''' <summary>
    ''' Sets a new bond maturity date on the history rows that UpdateBNDMaturityDate matches for
    ''' v_sStockCode. The value of G_dtSysNow is passed as the third argument, so the service's
    ''' system time goes with the change, not the caller's clock.
    ''' </summary>
    Public Sub UpdateMstHstBNDMaturityDate(v_dtMaturityDate As Date, v_sStockCode As String) Implements IRadarPortFolioService.UpdateMstHstBNDMaturityDate
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        da.Connection = RiskkCommon.GetConnection
        da.UpdateBNDMaturityDate(v_dtMaturityDate, v_sStockCode, G_dtSysNow)
    End Sub

    ''' <summary>
    ''' Takes the same inputs as UpdateMstHstBNDMaturityDate but runs a different adapter command
    ''' that is given no G_dtSysNow value. Which rows it touches is set by that command's own
    ''' filter.
    ''' </summary>
    Public Sub UpdateMstHstBNDMaturityDateMstFlagOne(v_dtMaturityDate As Date, v_sStockCode As String) Implements IRadarPortFolioService.UpdateMstHstBNDMaturityDateMstFlagOne
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        da.Connection = RiskkCommon.GetConnection
        da.UpdateBndMstMaturityDateMstFlagOne(v_dtMaturityDate, v_sStockCode)
    End Sub
#End Region


#Region "EQT"

#Region "QueryPosition"


    ''' <summary>
    ''' Each argument is a "Name|Value" pair; for example "QFUNDCODE|F01" sets qFundCode to "F01".
    ''' Names are matched regardless of case, unknown names are skipped, and a later pair for the
    ''' same name overwrites an earlier one.
    ''' </summary>
    Public Function GetMstByCommonCriteria(ParamArray v_arParam As String()) As DsProGenBo.pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable Implements IRadarPortFolioService.GetMstByCommonCriteria
        ' Stays 0, the Integer default, when no QMASTERFLAG pair arrives; the string criteria fall
        ' back to empty strings.
        Dim qMasterFlag As Integer
        Dim qFundCode As String = ""
        Dim qMasterID As String = ""
        Dim qStockCode As String = ""
        Dim qProductType As String = ""
        Dim qAsset As String = ""
        ' Fallback history date used when no HISTORYDATE pair is sent. Visual Basic's implicit
        ' conversion turns the string into a Date using the current culture.
        Dim HistoryDate As Date = "1-Jan-1900"

        For i = 0 To v_arParam.Length - 1
            ' A pair with no "|" yields a one-element array, so arParam(1) throws
            ' IndexOutOfRangeException and the whole call fails. Text after a second "|" is
            ' dropped, so "QSTOCKCODE|A|B" yields "A".
            Dim arParam() As String = v_arParam(i).Split("|")
            Dim sFldName As String = arParam(0)
            Dim sFldValue As String = arParam(1)

            Select Case UCase(sFldName)
                Case "QFUNDCODE"
                    qFundCode = sFldValue
                Case "QMASTERID"
                    qMasterID = sFldValue
                Case "QSTOCKCODE"
                    qStockCode = sFldValue
                Case "QASSETCLASS"
                    qProductType = sFldValue
                Case "QPRODUCTTYPE"
                    qAsset = sFldValue
                Case "HISTORYDATE"
                    ' The value is converted implicitly from text, so a string that is not a valid
                    ' date throws InvalidCastException. The same holds for a non-numeric
                    ' QMASTERFLAG value below.
                    HistoryDate = sFldValue
                Case "QMASTERFLAG"
                    qMasterFlag = sFldValue
            End Select
        Next

        Dim daHst As New DsProGenBoTableAdapters.pBoDORDAVIOPositionMstHstSelectMstNProdDetailTableAdapter
        Dim dtHst As New DsProGenBo.pBoDORDAVIOPositionMstHstSelectMstNProdDetailDataTable
        daHst.Connection = RiskkCommon.GetConnection()

        ' The last three query parameters are always sent as Nothing; no criteria name maps to
        ' them. The history date and master flag go second and third, ahead of the string
        ' criteria.
        dtHst = daHst.GetMstByCommonCriteria(qFundCode, HistoryDate, qMasterFlag, qStockCode, qMasterID, qAsset, qProductType,
                                                                                Nothing, Nothing,
                                                                                Nothing)

        Return dtHst
    End Function

#End Region

    ''' <summary>
    ''' Fetches valuation rows for two dates in one query. The argument order must stay valuation
    ''' date first and last valuation date second, matching GetData2Date's parameters.
    ''' </summary>
    Public Function GetValuation2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As DsProGenBo.v_BoDORDAVIOPositionMstHstDataTable Implements IRadarPortFolioService.GetValuation2SpecDate
        Dim v_daValMstDate As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionMstHstTableAdapter
        v_daValMstDate.Connection = RiskkCommon.GetConnection

        Dim v_dtValMstMulti As New DsProGenBo.v_BoDORDAVIOPositionMstHstDataTable
        v_dtValMstMulti = v_daValMstDate.GetData2Date(v_dtValDate, v_dtLstValDate)

        Return v_dtValMstMulti

    End Function


    ''' <summary>
    ''' The adapter's parameter order differs from this method's: qMasterFlag, qFundCode,
    ''' qProductType, qStockCode, qMasterID. qProductType therefore moves ahead of qStockCode and
    ''' qMasterID in the call below.
    ''' </summary>
    Public Function GetStock(ByVal qMasterFlag As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String, ByVal qProductType As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarPortFolioService.GetStock
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        dt = da.GetDataByqMasterFlagFundCodeProductType(qMasterFlag, qFundCode, qProductType, qStockCode, qMasterID)
        Return dt
    End Function

    ''' <summary>
    ''' Returns every position history row the adapter's GetDataByStock query selects for the stock
    ''' code. No date or fund filter is applied here.
    ''' </summary>
    Public Function GetDataByStock(ByVal qStockCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarPortFolioService.GetDataByStock

        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        dt = da.GetDataByStock(qStockCode)
        Return dt
    End Function

    ''' <summary>
    ''' Writes only when the table has rows; an empty table returns before any adapter is built.
    ''' Only rows in Added, Modified or Deleted state reach the database, so filled rows left
    ''' unchanged are not rewritten.
    ''' </summary>
    Public Sub AddPositionMstHst(DT As DsProGenBo.BoDORDAVIOPositionMstHstDataTable) Implements IRadarPortFolioService.AddPositionMstHst

        If DT.Count > 0 Then
            Dim taPositionMstHst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
            taPositionMstHst.Connection = RiskkCommon.GetConnection()
            taPositionMstHst.Update(DT)
        End If

    End Sub

    ''' <summary>
    ''' Passes the date, mode and uploaded table straight to ClassMaster.MstHst_UnderlyingUpload;
    ''' v_iType takes one of the two values listed below.
    ''' </summary>
    Public Sub UpdateMstHst_UnderlyingUpload(ByVal v_dtHistoryDate As Date, ByVal v_iType As Integer, ByVal v_DT As DataTable) Implements IRadarPortFolioService.UpdateMstHst_UnderlyingUpload
        'v_iType: 1 - Update only Sales Value, 2 - Update all
        ClassMaster.MstHst_UnderlyingUpload(v_dtHistoryDate, v_iType, v_DT)

    End Sub

    ''' <summary>
    ''' The adapter receives company, date, stock and fund in that order. That reverses this
    ''' method's fund-then-stock order, with g_CompanyID added as the first argument.
    ''' </summary>
    Public Function GetEqtImpairmentHolding(v_sFundCode As String, v_sStockCode As String, v_dtDate As Date) As DsProGenBo.pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable Implements IRadarPortFolioService.GetEqtImpairmentHolding
        Dim dt As New DsProGenBo.pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingDataTable
        Dim da As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstGetEqtImpairmentHoldingTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetData(g_CompanyID, v_dtDate, v_sStockCode, v_sFundCode)

        Return dt
    End Function

    ''' <summary>
    ''' Returns history rows matching all three values: history date, master ID and master flag,
    ''' passed in the same order as this method's parameters.
    ''' </summary>
    Public Function GetDataByHistoryDateNMasterID(ByVal v_dtHistoryDate As Date, ByVal v_sMasterID As String, ByVal v_iMasterFlag As Integer) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarPortFolioService.GetDataByHistoryDateNMasterID

        Dim dt As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetDataByHistoryDateNMasterID(v_dtHistoryDate, v_sMasterID, v_iMasterFlag)

        Return dt

    End Function

#End Region


#Region "Eqt Bonus Freeze"
    ''' <summary>
    ''' Reads the bonus freeze view by stock code. The master ID and freeze ID lookups further down
    ''' read the underlying table instead of this view.
    ''' </summary>
    Public Function GetBonusFreezeTrnBYStockCode(StockCode As String) As DsProEqtBo.pvaaEqtBonusFreezeUnitTrnViewDataTable Implements IRadarPortFolioService.GetBonusFreezeTrnBYStockCode
        Dim daTrn As New DsProEqtBoTableAdapters.pvaaEqtBonusFreezeUnitTrnViewTableAdapter
        daTrn.Connection = RiskkCommon.GetConnection

        Dim dtTrn As New DsProEqtBo.pvaaEqtBonusFreezeUnitTrnViewDataTable
        dtTrn = daTrn.GetDataByStockCode(StockCode)

        Return dtTrn
    End Function
#End Region

    Public Function GetUnsettleTrnByPayDateandProductType(PayDate As Date, ProductType As String) As DsProGenBo.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable Implements IRadarPortFolioService.GetUnsettleTrnByPayDateandProductType
        ' The connection is set in an object initializer, which runs straight after construction,
        ' so it is in place before the timeout is set and the query runs.
        Dim da As New DsProGenBoTableAdapters.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnTableAdapter With
            {
                .Connection = RiskkCommon.GetConnection
            }

        Dim dt As New DsProGenBo.pv_BoDORDAVIOPositionTrnSelectUnSettleTrnDataTable
        ' The CommandTimeout of 3600 is set before GetDataByPayDateProductType runs, because a
        ' timeout changed after the fetch has no effect on it.
        da.CommandTimeout = 3600

        ' g_CompanyID is sent first, ahead of the caller's pay date and product type.
        dt = da.GetDataByPayDateProductType(g_CompanyID, PayDate, ProductType)

        Return dt
    End Function

    ''' <summary>
    ''' The adapter expects StockCode, KeyInBy, KeyInDate, MasterID and then OriginMasterID last.
    ''' OriginMasterID, second in this method, therefore moves to the end of the call.
    ''' </summary>
    Public Sub UpdateHstStockCode(StockCode As String, OriginMasterID As String, KeyInBy As String, KeyInDate As Date, MasterID As String) Implements IRadarPortFolioService.UpdateHstStockCode
        Dim daTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        daTrn.Connection = RiskkCommon.GetConnection()

        daTrn.UpdateMasterID(StockCode, KeyInBy, KeyInDate, MasterID, OriginMasterID)
    End Sub

    ''' <summary>
    ''' Reads the transaction view by trade date and product type. The rows come back in the view's
    ''' untyped-to-table layout, not the editable BoDORDAVIOPositionTrn table.
    ''' </summary>
    Public Function GetUnReversedTrnByTradeDateandProductType(TradeDate As Date, ProductType As String) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetUnReversedTrnByTradeDateandProductType
        Dim da As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.v_BoDORDAVIOPositionTrnDataTable
        dt = da.GetDataByTradeDate_ProductType(TradeDate, ProductType)

        Return dt
    End Function

    ''' <summary>
    ''' Returns position transactions for one event ID. UpdateTranPayDate uses this method and edits
    ''' only the first row it returns.
    ''' </summary>
    Public Function GetTranByEventID(TranID As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetTranByEventID
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        dt = da.GetDataByEventID(TranID)

        Return dt
    End Function

    ''' <summary>
    ''' Fetches settlement rows by settlement ID. An unmatched ID gives an empty table.
    ''' </summary>
    Public Function GetSettBySettID(SettID As String) As DsProGenBo.BoDORDAVIOSettlementTrnDataTable Implements IRadarPortFolioService.GetSettBySettID
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        dt = da.GetDataBySettID(SettID)

        Return dt
    End Function

    ''' <summary>
    ''' When a caller omits a filter, the defaults "%%" for fund and stock and "%%%" for product
    ''' type are passed to GetDataByTradeDate unchanged.
    ''' </summary>
    Public Function GetTranByTradeDate(ByVal v_dtTradeDate As Date, Optional ByVal ov_sFundCode As String = "%%", Optional ByVal ov_sStockCode As String = "%%", Optional ByVal ov_sProductType As String = "%%%") As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetTranByTradeDate
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection
        Dim dt As DsProGenBo.BoDORDAVIOPositionTrnDataTable = da.GetDataByTradeDate(v_dtTradeDate, ov_sFundCode, ov_sStockCode, ov_sProductType)

        Return dt
    End Function

    ''' <summary>
    ''' Uses the same optional defaults as GetTranByTradeDate but queries settlement rows by
    ''' accounting date through GetDataBySettAccDate.
    ''' </summary>
    Public Function GetSettByAccDate(ByVal v_dtAccDate As Date, Optional ByVal ov_sFundCode As String = "%%", Optional ByVal ov_sStockCode As String = "%%", Optional ByVal ov_sProductType As String = "%%%") As DsProGenBo.pBoDORDAVIOSettTranDataTable Implements IRadarPortFolioService.GetSettByAccDate
        Dim da As New DsProGenBoTableAdapters.pBoDORDAVIOSettTranTableAdapter
        da.Connection = RiskkCommon.GetConnection
        Dim dt As DsProGenBo.pBoDORDAVIOSettTranDataTable = da.GetDataBySettAccDate(v_dtAccDate, ov_sFundCode, ov_sStockCode, ov_sProductType)
        Return dt
    End Function

    ''' <summary>
    ''' Builds a new ClassReverse for each call and passes only the reversal date. Unlike
    ''' TranReverse further down, no new accounting date is supplied.
    ''' </summary>
    Public Sub UpdateTranReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date) Implements IRadarPortFolioService.UpdateTranReverse
        Dim clsRev As New ClassReverse
        clsRev.UpdateTranReverse(v_sTranID, v_dtRevDate)
    End Sub


    ''' <summary>
    ''' Same shape as UpdateTranReverse but calls ClassReverse.UpdateSettReverse; the parameter is
    ''' named v_sTranID although a settlement reversal is requested.
    ''' </summary>
    Public Sub UpdateSettReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date) Implements IRadarPortFolioService.UpdateSettReverse
        Dim clsRev As New ClassReverse
        clsRev.UpdateSettReverse(v_sTranID, v_dtRevDate)
    End Sub

    ''' <summary>
    ''' Moves a transaction's pay date and saves it. A row of product type "SBL" with trade code
    ''' "ZB" also gets ValueDate moved. An SBL row with any other code gets MaturityDate, AccDate
    ''' and ValueDate all set to v_dtPayDate. A non-SBL row gets only PayDate.
    ''' </summary>
    Public Sub UpdateTranPayDate(ByVal v_sTranID As String, ByVal v_dtPayDate As Date) Implements IRadarPortFolioService.UpdateTranPayDate
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        Dim dt As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        da.Connection = RiskkCommon.GetConnection

        ' GetTranByEventID builds its own adapter and connection, and the returned table is saved
        ' later through da. An unknown event ID gives an empty table, so dt(0) throws. Only row 0
        ' is changed; further rows with the same event ID are left as they were.
        dt = GetTranByEventID(v_sTranID)
        dt(0).PayDate = v_dtPayDate
        If dt(0).qProductType = "SBL" Then
            If dt(0).qTrnCode = "ZB" Then
                dt(0).ValueDate = v_dtPayDate
            Else
                dt(0).MaturityDate = v_dtPayDate
                dt(0).AccDate = v_dtPayDate
                dt(0).ValueDate = v_dtPayDate
            End If
        End If

        ' dt(0) is now in Modified state, so Update sends one UPDATE through da's connection;
        ' untouched rows produce no command.
        da.Update(dt)
    End Sub

    ''' <summary>
    ''' The fund and stock filters default to "%%" when omitted and are passed after product type
    ''' and accounting date.
    ''' </summary>
    Function GetSettlementView(ByVal v_sProdType As String, ByVal v_dtAccDate As Date, Optional ByVal ov_sFund As String = "%%", Optional ByVal ov_sStock As String = "%%") As DsProGenBo.v_BoDORDAVIOSettlementTrnReversalDataTable Implements IRadarPortFolioService.GetSettlementView
        Dim da As New DsProGenBoTableAdapters.v_BoDORDAVIOSettlementTrnReversalTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.v_BoDORDAVIOSettlementTrnReversalDataTable
        dt = da.GetSettlementView(v_sProdType, v_dtAccDate, ov_sFund, ov_sStock)
        Return dt
    End Function

    ''' <summary>
    ''' v_sTrnCode is third here but last in the adapter call, after fund and stock.
    ''' </summary>
    Function GetSettlementViewbyTrnCode(ByVal v_sProdType As String, ByVal v_dtAccDate As Date, ByVal v_sTrnCode As String, Optional ByVal ov_sFund As String = "%%", Optional ByVal ov_sStock As String = "%%") As DsProGenBo.v_BoDORDAVIOSettlementTrnReversalDataTable Implements IRadarPortFolioService.GetSettlementViewbyTrnCode
        Dim da As New DsProGenBoTableAdapters.v_BoDORDAVIOSettlementTrnReversalTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.v_BoDORDAVIOSettlementTrnReversalDataTable
        dt = da.GetSettlementViewbyTrnCode(v_sProdType, v_dtAccDate, ov_sFund, ov_sStock, v_sTrnCode)
        Return dt
    End Function

    ''' <summary>
    ''' Delegates to ClassSimSettlement.UpdateSimSettle with the fixed trailing arguments False, 0,
    ''' 0 and returns its Boolean unchanged.
    ''' </summary>
    Public Function UpdateSettlementTrnbyTrnID(ByVal v_sTrnArr() As String, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, ByVal v_sPayMode As String, ByVal v_sPayRef As String, ByVal v_sRemarks As String) As Boolean Implements IRadarPortFolioService.UpdateSettlementTrnbyTrnID
        Dim v_clsSimSettlement As New ClassSimSettlement
        Dim v_bSuccess As Boolean = v_clsSimSettlement.UpdateSimSettle(v_sTrnArr, v_bBackDated, v_dtAccDate, v_sPayMode, v_sPayRef, v_sRemarks, False, 0, 0)
        Return v_bSuccess

    End Function

    ''' <summary>
    ''' Stores v_dbProceed against a settlement ID together with the caller's WCF identity name and
    ''' G_dtSysNow. ServiceSecurityContext.Current is Nothing when the call carries no security
    ''' context, and this line then throws NullReferenceException.
    ''' </summary>
    Public Sub UpdateSettlementTrnBySettleIDForCshMaturity(v_sSettleID As String, v_dbProceed As Decimal) Implements IRadarPortFolioService.UpdateSettlementTrnBySettleIDForCshMaturity
        Dim da As New DsProGenBoTableAdapters.pBoDORDAVIOSettlementTrnUpdateBnkAmtBySettleIDTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.UpdateData(v_sSettleID, v_dbProceed, ServiceSecurityContext.Current.PrimaryIdentity.Name, G_dtSysNow())
    End Sub

#Region "Eqt Bonus Freeze"
#Region "Add, Get"
    ''' <summary>
    ''' Reads the bonus freeze table, not the view, by master ID. These rows are the ones
    ''' AddNewBonusFreezeTrn can write back.
    ''' </summary>
    Public Function GetBonusFreezeTrnByMasterID(MasterID As String) As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable Implements IRadarPortFolioService.GetBonusFreezeTrnByMasterID
        Dim daTrn As New DsProEqtBoTableAdapters.aaEqtBonusFreezeUnitTrnTableAdapter
        daTrn.Connection = RiskkCommon.GetConnection

        Dim dtTrn As New DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
        dtTrn = daTrn.GetDataByMasterID(MasterID)

        Return dtTrn
    End Function

    ''' <summary>
    ''' Same table as GetBonusFreezeTrnByMasterID, filtered by freeze ID instead.
    ''' </summary>
    Public Function GetBonusFreezeTrnByqFreezeID(qFreezeID As String) As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable Implements IRadarPortFolioService.GetBonusFreezeTrnByqFreezeID
        Dim daTrn As New DsProEqtBoTableAdapters.aaEqtBonusFreezeUnitTrnTableAdapter
        daTrn.Connection = RiskkCommon.GetConnection

        Dim dtTrn As New DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
        dtTrn = daTrn.GetDataByFreezeID(qFreezeID)

        Return dtTrn
    End Function

    ''' <summary>
    ''' Skips the adapter entirely for an empty table. Otherwise one Update call applies every
    ''' pending insert, update and delete in DT.
    ''' </summary>
    Public Sub AddNewBonusFreezeTrn(DT As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable) Implements IRadarPortFolioService.AddNewBonusFreezeTrn
        If DT.Count > 0 Then
            Dim daTrn As New DsProEqtBoTableAdapters.aaEqtBonusFreezeUnitTrnTableAdapter
            daTrn.Connection = RiskkCommon.GetConnection
            daTrn.Update(DT)
        End If
    End Sub
#End Region
#End Region

#Region "Facility"
    '====================== Cash Collateral ===========================
    Public Function GetCollateralByMasterID(MasterID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable Implements IRadarPortFolioService.GetCollateralByMasterID
        ' Reads collateral rows by master ID. GetCollateralByFacilityID below reads the same table
        ' by facility ID.
        Dim daCollateral As New DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter
        daCollateral.Connection = RiskkCommon.GetConnection

        Dim dtCollateral As New DsProCshBo.BoCshCollateralMstTrnDataTable
        dtCollateral = daCollateral.GetDataByqMasterID(MasterID)

        Return dtCollateral
    End Function

    ''' <summary>
    ''' Returns every collateral row linked to the facility ID. AddNewCollateral saves edits to this
    ''' table type.
    ''' </summary>
    Public Function GetCollateralByFacilityID(qFACID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable Implements IRadarPortFolioService.GetCollateralByFacilityID
        Dim daCollateral As New DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter
        daCollateral.Connection = RiskkCommon.GetConnection

        Dim dtCollateral As New DsProCshBo.BoCshCollateralMstTrnDataTable
        dtCollateral = daCollateral.GetDataByqFacilityID(qFACID)

        Return dtCollateral
    End Function

    ''' <summary>
    ''' Writes pending changes only when DT has rows. Rows the caller has not added or edited are
    ''' not sent.
    ''' </summary>
    Public Sub AddNewCollateral(DT As DsProCshBo.BoCshCollateralMstTrnDataTable) Implements IRadarPortFolioService.AddNewCollateral
        If DT.Count > 0 Then
            Dim daCollateral As New DsProCshBoTableAdapters.BoCshCollateralMstTrnTableAdapter
            daCollateral.Connection = RiskkCommon.GetConnection
            daCollateral.Update(DT)
        End If
    End Sub


#Region "Sim Reverse Facility"
    ''' <summary>
    ''' Marks only the first facility row returned for qFACID as reversed. An ID with no rows leaves
    ''' the table untouched and returns quietly.
    ''' </summary>
    Public Sub ReverseFacility(qFACID As String) Implements IRadarPortFolioService.ReverseFacility
        'Update Reversal Flag of qFACID to 1 because it cause arithmetic overflow error when override record to hst table
        Dim daFac As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
        daFac.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProCshBo.BoCshFacilityTrnDataTable
        dt = daFac.GetFacilityByqFacilityID(qFACID)

        If dt.Rows.Count > 0 Then
            Dim dr As DsProCshBo.BoCshFacilityTrnRow = dt(0)
            dr.ReversalFlag = 1
            ' Now is the server's local clock, not the G_dtSysNow value passed by other updates in
            ' this class.
            dr.ReversalDate = Now
            ' Update sends one UPDATE for the edited row; any other rows in dt are unchanged and
            ' not written.
            daFac.Update(dt)
        End If
    End Sub
#End Region
#End Region

#Region "Facility"
    ''' <summary>
    ''' Saves pending facility rows when DT is not empty. ReverseFacility edits the same table
    ''' through its own adapter.
    ''' </summary>
    Public Sub AddNewFacility(DT As DsProCshBo.BoCshFacilityTrnDataTable) Implements IRadarPortFolioService.AddNewFacility
        If DT.Count > 0 Then
            Dim daFac As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
            daFac.Connection = RiskkCommon.GetConnection
            daFac.Update(DT)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same GetFacilityByqFacilityID query that ReverseFacility uses before flagging the
    ''' first row.
    ''' </summary>
    Public Function GetFacilityByFacilityID(qFACID As String) As DsProCshBo.BoCshFacilityTrnDataTable Implements IRadarPortFolioService.GetFacilityByFacilityID
        Dim daFac As New DsProCshBoTableAdapters.BoCshFacilityTrnTableAdapter
        daFac.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProCshBo.BoCshFacilityTrnDataTable
        dt = daFac.GetFacilityByqFacilityID(qFACID)

        Return dt
    End Function
#End Region

#Region "Research"
    ''' <summary>
    ''' Passes transaction ID, fund, stock and trade date to the stored procedure adapter in the
    ''' same order as this method's parameters.
    ''' </summary>
    Public Function GetTranSettMasterDetails(TrnID As String, FundCode As String, StockCode As String, TradeDate As Date) As DsProGenBo.pBoDORDAVIOPositionTranSettMasterDetailSelectDataTable Implements IRadarPortFolioService.GetTranSettMasterDetails
        Dim da As New DsProGenBoTableAdapters.pBoDORDAVIOPositionTranSettMasterDetailSelectTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.pBoDORDAVIOPositionTranSettMasterDetailSelectDataTable
        dt = da.GetData(TrnID, FundCode, StockCode, TradeDate)

        Return dt
    End Function

    ''' <summary>
    ''' Takes the same four arguments as GetTranSettMasterDetails but runs a different adapter, so
    ''' the two can return different column sets.
    ''' </summary>
    Public Function GetSettMasterDetails(TrnID As String, FundCode As String, StockCode As String, TradeDate As Date) As DsProGenBo.pBoDORDAVIOPositionSettMasterDetailSelectDataTable Implements IRadarPortFolioService.GetSettMasterDetails
        Dim da As New DsProGenBoTableAdapters.pBoDORDAVIOPositionSettMasterDetailSelectTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.pBoDORDAVIOPositionSettMasterDetailSelectDataTable
        dt = da.GetData(TrnID, FundCode, StockCode, TradeDate)

        Return dt
    End Function

    ''' <summary>
    ''' Keyed by settlement ID, fund, counterparty code and settle date, passed in that order to
    ''' GetData.
    ''' </summary>
    Public Function GetSettlementMasterDetails(SettleID As String, FundCode As String, CPCode As String, SettleDate As Date) As DsProGenBo.pBoDORDAVIOSettlementMasterDetailSelectDataTable Implements IRadarPortFolioService.GetSettlementMasterDetails
        Dim da As New DsProGenBoTableAdapters.pBoDORDAVIOSettlementMasterDetailSelectTableAdapter
        da.Connection = RiskkCommon.GetConnection

        Dim dt As New DsProGenBo.pBoDORDAVIOSettlementMasterDetailSelectDataTable
        dt = da.GetData(SettleID, FundCode, CPCode, SettleDate)

        Return dt
    End Function
#End Region

    '#####Track b4 Reverse and Settled#####
    '#####For Loop Trade Cycle        #####
    '#######################################
    Public Function GetAllTrnByCommonCriteria(ParamArray v_arParam As String()) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetAllTrnByCommonCriteria
        ' Criteria arrive as "Name|Value" pairs parsed as in GetMstByCommonCriteria: names match
        ' regardless of case, unknown names are skipped, the last duplicate wins, and a pair with
        ' no "|" throws.
        Dim qFundCode As String = Nothing
        Dim qProductType As String = Nothing
        Dim qAssetClass As String = Nothing
        Dim qTrnCode As String = Nothing
        Dim qMasterBuyID As String = Nothing
        ' Reversal and settlement flags default to 0 when no REVERSALFLAG or SETTFLAG pair is
        ' given.
        Dim iReversalFlag As Integer = 0
        Dim qEventID As String = Nothing
        ' Without DTSTARTTRADE or DTENDTRADE pairs the trade window falls back to these literals.
        ' Their day and month are both 1, so they parse the same under month-first and day-first
        ' cultures.
        Dim dtstartTrade As Date = "1/1/1900"
        Dim dtEndTrade As Date = "1/1/3000"
        Dim iSettFlag As Integer = 0


        Dim i As Integer
        For i = 0 To v_arParam.Length - 1
            Dim arParam() As String = v_arParam(i).Split("|")
            Dim sFldName As String = arParam(0)
            Dim sFldValue As String = arParam(1)

            Select Case UCase(sFldName)
                Case "QFUNDCODE"
                    qFundCode = sFldValue
                Case "QPRODUCTTYPE"
                    qProductType = sFldValue
                Case "QTRNCODE"
                    qTrnCode = sFldValue
                Case "MASTERBUYID"
                    qMasterBuyID = sFldValue
                Case "REVERSALFLAG"
                    iReversalFlag = sFldValue
                ' The event ID is read from a pair named QEVENTTRXID; a pair under any other name
                ' for it falls through the Select and is skipped.
                Case "QEVENTTRXID"
                    qEventID = sFldValue
                Case "DTSTARTTRADE"
                    dtstartTrade = sFldValue
                Case "DTENDTRADE"
                    dtEndTrade = sFldValue
                Case "SETTFLAG"
                    ' Flag and date values are converted implicitly from text, so a non-numeric
                    ' flag or unreadable date throws InvalidCastException.
                    iSettFlag = sFldValue
            End Select
        Next

        Dim da As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Dim dt As New DsProGenBo.v_BoDORDAVIOPositionTrnDataTable
        Dim sCompanyID As String = g_CompanyID
        ' g_CompanyID goes first, ahead of the parsed criteria, and the trade window and
        ' settlement flag come last.
        dt = da.GetAllTrnByCommonCriteria(sCompanyID, qFundCode, qProductType, qAssetClass, qTrnCode, qMasterBuyID, iReversalFlag, qEventID, dtstartTrade, dtEndTrade, iSettFlag)

        Return dt

    End Function

#Region "Reverse"

    ''' <summary>
    ''' Passes the new accounting date and reversal date to ClassReverse.TranReverse, which does all
    ''' the work.
    ''' </summary>
    Public Sub TranReverse(v_sTranID As String, v_dtNewAccDate As Date, v_dtRevDate As Date) Implements IRadarPortFolioService.TranReverse
        Dim clsRev As New ClassReverse
        clsRev.TranReverse(v_sTranID, v_dtNewAccDate, v_dtRevDate)

    End Sub

    ''' <summary>
    ''' Reverses the capitalisation transaction, then reloads the original event v_sOriEventID and
    ''' sets its SettFlag back to SettlementStatus.Unsettle. The flag is reset only after
    ''' TranReverse returns, so an exception there leaves the original event as it was.
    ''' </summary>
    Public Sub CouponCapitaliseReverse(v_sTranID As String, v_dtNewAccDate As Date, v_dtRevDate As Date, v_sOriEventID As String) Implements IRadarPortFolioService.CouponCapitaliseReverse
        Dim clsRev As New ClassReverse
        clsRev.TranReverse(v_sTranID, v_dtNewAccDate, v_dtRevDate)
        Dim dt As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter With
              {
                  .Connection = RiskkCommon.GetConnection
              }

        ' If v_sOriEventID matches no row, dt(0) throws after the reversal has already run. Only
        ' the first matching row is reset.
        dt = da.GetDataByEventID(v_sOriEventID)
        dt(0).SettFlag = SettlementStatus.Unsettle
        da.Update(dt)

    End Sub


#End Region

#Region "Accounting"
    ''' <summary>
    ''' Fills the GL account columns of every row in r_DTTran in memory; nothing is saved here. The
    ''' edited table returns to the caller through the ByRef parameter.
    ''' </summary>
    Public Sub AddAcc(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) Implements IRadarPortFolioService.AddAcc
        Dim clsTran As New ClassTransaction
        ' These two values are not reset per row. A row whose trade code is none of XP, XS, XI, XO
        ' or XC reuses the values left by an earlier row, or Nothing if no earlier row set them.
        Dim sCurrencyCode As String = Nothing
        Dim sQuoteCurrency As String = Nothing
        'CP GL To use SellCurrency (For FX conversion GST to avoid rounding problem). Below is coding adopted from ClassTransaction to trap settlement currency mapped to CP GL
        'Else same as existing practice
        Dim sSCGLCurrency As String = ""
        ' Only the loop is guarded; an empty table returns with no work and no GL lookups.
        If r_DTTran.Rows.Count > 0 Then
            For i = 0 To r_DTTran.Rows.Count - 1
                'Parse the stockcode to get the quote currency and underlying
                If r_DTTran(i).qTrnCode = "XP" Or r_DTTran(i).qTrnCode = "XS" Then
                    ' The stock code is split on "*" and needs at least three parts. For example
                    ' "FX*USD*EUR" with SettCurrency "USD" matches arStockCode(1), so the currency
                    ' becomes "EUR" and the quote currency "USD". With SettCurrency "EUR" the
                    ' currency becomes "USD".
                    Dim arStockCode As String() = r_DTTran(i).qStockCode.Split("*")
                    If arStockCode(1) = r_DTTran(i).SettCurrency Then
                        sCurrencyCode = arStockCode(2)
                    Else
                        sCurrencyCode = arStockCode(1)
                    End If
                    sQuoteCurrency = r_DTTran(i).SettCurrency
                End If
                If r_DTTran(i).qTrnCode = "XI" Or r_DTTran(i).qTrnCode = "XO" Or r_DTTran(i).qTrnCode = "XC" Then
                    ' For these codes both currencies come from GetDesc lookups on
                    ' aaDerSecurityPdf by stock code; the last argument is an empty string.
                    sCurrencyCode = GetDesc("qCurrencyCode", "aaDerSecurityPdf", "qStockCode", r_DTTran(i).qStockCode, "")
                    sQuoteCurrency = GetDesc("qFloatCurrency", "aaDerSecurityPdf", "qStockCode", r_DTTran(i).qStockCode, "")
                End If
                'assign GL accounts
                Dim clsAcc As New ClassAccounting
                ' SBL rows pass the literal "600" as the last argument; every other product type
                ' passes Nothing.
                If r_DTTran(i).qProductType = "SBL" Then
                    ' The Acc* properties read below come from this same clsAcc instance after
                    ' GetTranAccGLCode runs, so that call must stay ahead of them. A new
                    ' ClassAccounting per row keeps one row's accounts from carrying into the
                    ' next.
                    r_DTTran(i).qAssetAccType = clsAcc.GetTranAccGLCode(r_DTTran(i).SCNetProceed, r_DTTran(i).TranAmortAccre, r_DTTran(i).qFundCode, r_DTTran(i).qStockCode, r_DTTran(i).qTrnCode, r_DTTran(i).qInvType, sCurrencyCode, sQuoteCurrency, "600")
                Else
                    r_DTTran(i).qAssetAccType = clsAcc.GetTranAccGLCode(r_DTTran(i).SCNetProceed, r_DTTran(i).TranAmortAccre, r_DTTran(i).qFundCode, r_DTTran(i).qStockCode, r_DTTran(i).qTrnCode, r_DTTran(i).qInvType, sCurrencyCode, sQuoteCurrency, Nothing)
                End If
                ' For SI and SD only, the control and net proceed accounts take the settlement
                ' currency; every other code copies them as ClassAccounting returns them.
                If r_DTTran(i).qTrnCode = "SI" Or r_DTTran(i).qTrnCode = "SD" Then
                    sSCGLCurrency = r_DTTran(i).SettCurrency

                    ' Left(...,3) takes the first three characters of the segment SplitGLCode
                    ' returns for index 1. Replace then swaps every occurrence of those characters
                    ' in the full code for the settlement currency; for example, a segment
                    ' starting "MYR" with SettCurrency "USD" turns each "MYR" into "USD".
                    r_DTTran(i).AccSCControl = Replace(clsAcc.AccTranSCControl, Left(clsTran.SplitGLCode(clsAcc.AccTranSCControl, 1), 3), sSCGLCurrency)
                    r_DTTran(i).AccSCNetProceed = Replace(clsAcc.AccTranSCNetProceed, Left(clsTran.SplitGLCode(clsAcc.AccTranSCNetProceed, 1), 3), sSCGLCurrency)
                    r_DTTran(i).AccProceed = clsAcc.AccTranProceed
                Else
                    r_DTTran(i).AccSCControl = clsAcc.AccTranSCControl
                    r_DTTran(i).AccSCNetProceed = clsAcc.AccTranSCNetProceed
                    r_DTTran(i).AccProceed = clsAcc.AccTranProceed
                End If
                ' These accounts are copied for every row whatever its trade code.
                r_DTTran(i).AccCapital = clsAcc.AccTranCapital
                r_DTTran(i).AccTI = clsAcc.AccTranTI
                r_DTTran(i).AccGain = clsAcc.AccTranGain
                r_DTTran(i).AccAmortAccre = clsAcc.AccTranAmortAccre
                r_DTTran(i).AccPreAcq = clsAcc.AccTranPreAcq
                r_DTTran(i).AccExpenses = clsAcc.AccTranExpenses
                r_DTTran(i).AccFXGnL = clsAcc.AccTranFXGnL
                r_DTTran(i).CustDebitGL = clsAcc.AccTranDbCust
                r_DTTran(i).CustCreditGL = clsAcc.AccTranCrCust
            Next
        End If
    End Sub
#End Region

#Region "Commit"
    ''' <summary>
    ''' Delegates the save to ClassTransaction.CommitTran. Because r_DTTran is ByRef, any changes
    ''' ClassTransaction makes to the table go back to the caller.
    ''' </summary>
    Public Sub CommitTran(ByRef r_DTTran As DsProGenBo.BoDORDAVIOPositionTrnDataTable) Implements IRadarPortFolioService.CommitTran
        Dim clsTran As New ClassTransaction
        clsTran.CommitTran(r_DTTran)
    End Sub
#End Region

#Region "SI Lookup"
    ''' <summary>
    ''' The adapter takes fund code first, then trade date.
    ''' </summary>
    Public Function GetCshTranLookUp(v_sFundCode As String, v_dtTradeDate As Date) As DsProGenBo.pBoDORDAVIOPositionTrnLookUpDataTable Implements IRadarPortFolioService.GetCshTranLookUp
        Dim AdoCsh As New DsProGenBoTableAdapters.pBoDORDAVIOPositionTrnLookUpTableAdapter
        Dim DsCsh As New DsProGenBo.pBoDORDAVIOPositionTrnLookUpDataTable
        AdoCsh.Connection = RiskkCommon.GetConnection
        DsCsh = AdoCsh.GetCshLookUpDataByTradeDateFundCode(v_sFundCode, v_dtTradeDate)
        Return DsCsh

    End Function
#End Region

#Region "Check Extract"
    'to check upload flag for all data for selected product type
    Public Function CheckExtUpload(v_sProdType As String, v_dtTradeDate As Date) As Boolean Implements IRadarPortFolioService.CheckExtUpload
        ' Starts False and is set on both branches below, so the returned value always comes from
        ' the upload count check.
        Dim bIsValid As Boolean

        Dim taMap As New DsProGenFoTableAdapters.FoPRILEDORMapFundPdfTableAdapter
        Dim tbMap As New DsProGenFo.FoPRILEDORMapFundPdfDataTable
        taMap.Connection = RiskkCommon.GetConnection()

        'reject double upload
        tbMap = taMap.GetDataBySourceType("UNL")
        ' Collects the local codes of every "UNL" source mapping into one "|"-separated list for
        ' the stored procedure, for example "A|B|C" for three codes.
        Dim v_sFund As String = ""

        For i = 0 To tbMap.Rows.Count - 1
            ' "TMLHFT" is left out only when the product type is "CSH". With codes A, TMLHFT and B
            ' this gives "A|B" for CSH and "A|TMLHFT|B" for any other product type.
            If Not (tbMap(i).qLocalCode = "TMLHFT" And v_sProdType = "CSH") Then
                If v_sFund = "" Then
                    v_sFund = tbMap(i).qLocalCode
                Else
                    v_sFund = v_sFund & "|" & tbMap(i).qLocalCode
                End If
            End If
        Next

        ' Nullable so the stored procedure can hand back no value through the output parameter.
        Dim v_ExtUpload As Integer?

        Dim taExtUpload As New DsProGenBoTableAdapters.CheckRecordCountTableAdapter
        Dim tbExtUpload As New DsProGenBo.CheckRecordCountDataTable
        taExtUpload.Connection = RiskkCommon.GetConnection()
        ' v_ExtUpload is filled through the adapter's output parameter; tbExtUpload is not
        ' involved in this call.
        taExtUpload.CheckDoubleUpload(v_sFund, v_sProdType, v_dtTradeDate, v_ExtUpload)
        ' If v_ExtUpload is Nothing, the comparison yields Nothing, which If treats as False, so
        ' the check passes. Any positive count marks a repeat upload and returns False.
        If v_ExtUpload > 0 Then
            bIsValid = False
        Else
            bIsValid = True
        End If

        Return bIsValid

    End Function
#End Region

#Region "Account Movement"
    ''' <summary>
    ''' Passes company, the two dates, fund, GL code, related-GL switch and transaction ID to the
    ''' stored procedure adapter in that order.
    ''' </summary>
    Public Function GenAccountMov(coID As String, MaxTBDate As Date, BoBizDate As Date, fundcode As String, GLcode As String, ishowrelatedGL As Integer, tranID As String) As DsProGenBo.sp_GenAccountMovementDataTable Implements IRadarPortFolioService.GenAccountMov
        Dim taAccountMov As New DsProGenBoTableAdapters.sp_GenAccountMovementTableAdapter

        taAccountMov.Connection = RiskkCommon.GetConnection()

        Dim tbAccountMov As New DsProGenBo.sp_GenAccountMovementDataTable

        tbAccountMov = taAccountMov.GetData(coID, MaxTBDate, BoBizDate, fundcode, GLcode, ishowrelatedGL, tranID)

        Return tbAccountMov
    End Function

    ''' <summary>
    ''' GetDataforAccountMovement receives the date range and criteria string.
    ''' </summary>
    Public Function AccountMovement(fromDate As Date, toDate As Date, criteria As String, fund As String, coID As String) As DsProGenBo.sp_AccountMovementDataTable Implements IRadarPortFolioService.AccountMovement
        Dim tbAccountMov As New DsProGenBo.sp_AccountMovementDataTable
        Dim taAccountMov As New DsProGenBoTableAdapters.sp_AccountMovementTableAdapter
        taAccountMov.Connection = RiskkCommon.GetConnection()

        tbAccountMov = taAccountMov.GetDataforAccountMovement(fromDate, toDate, criteria)
        Return tbAccountMov

    End Function

    ''' <summary>
    ''' GLcode is second here but fifth in the adapter call, after company, both dates and fund.
    ''' </summary>
    Public Function AccountMovDtl(coID As String, GLcode As String, MaxTBDate As Date, BoBizDate As Date, fund As String, showRelated As Integer, TranID As String) As DsProGenBo.sp_AccMovementDtlDataTable Implements IRadarPortFolioService.AccountMovDtl
        Dim taAccountMovDtl As New DsProGenBoTableAdapters.sp_AccMovementDtlTableAdapter

        taAccountMovDtl.Connection = RiskkCommon.GetConnection()

        Dim tbAccountMovDtl As New DsProGenBo.sp_AccMovementDtlDataTable

        tbAccountMovDtl = taAccountMovDtl.GetData(coID, MaxTBDate, BoBizDate, fund, GLcode, showRelated, TranID)

        Return tbAccountMovDtl
    End Function
#End Region

#Region "SOD/EOD"
    ''' <summary>
    ''' Every argument is ByRef and is filled by ClassSODEOD.GetDailyCycleInfo. Callers read cycle,
    ''' business date and pending-approval values from the variables they passed in.
    ''' </summary>
    Public Sub GetDashBoardInfo(ByRef r_iCycleSeq1 As Integer, ByRef r_sCycleDesc1 As String, ByRef r_bEODFlagCycle1 As Boolean, ByRef r_dtBizDate1 As Date, ByRef r_iMaxCycle1 As Integer, ByRef r_bCycle2 As Boolean, ByRef r_iCycleSeq2 As Integer, ByRef r_sCycleDesc2 As String, ByRef r_bEODFlagCycle2 As Boolean, ByRef r_dtBizDate2 As Date, ByRef r_iMaxCycle2 As Integer, ByRef r_iInAppPending As Integer, ByRef r_iOutAppPending As Integer, ByRef r_iOutApp As Integer) Implements IRadarPortFolioService.GetDashBoardInfo

        Dim clsSOD As New ClassSODEOD
        clsSOD.GetDailyCycleInfo(r_iCycleSeq1, r_sCycleDesc1, r_bEODFlagCycle1, r_dtBizDate1, r_iMaxCycle1, r_bCycle2, r_iCycleSeq2, r_sCycleDesc2, r_bEODFlagCycle2, r_dtBizDate2, r_iMaxCycle2, r_iInAppPending, r_iOutAppPending, r_iOutApp)

    End Sub

#End Region

    ''' <summary>
    ''' Updates NCD and LCD on master history rows for the stock, but only for rows that pass both
    ''' date tests below. The others are left unmodified, so Update does not write them.
    ''' </summary>
    Public Sub UpdateMstLCDNCDByStock(v_strStockCode As String, v_dtNCD As Date, v_dtLCD As Date) Implements IRadarPortFolioService.UpdateMstLCDNCDByStock
        Dim v_dt As New DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        Dim v_da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        v_da.Connection = RiskkCommon.GetConnection()

        v_dt = v_da.GetDataByMstStockCode(v_strStockCode)
        If v_dt.Rows.Count > 0 Then
            For i As Integer = 0 To v_dt.Rows.Count - 1

                ' Compares LCD with each row's business date, taken from GetBoBizDate for that
                ' fund's close cycle. For example, with the business date on day 200 and LCD on
                ' day 20, the gap is 180, within 190, so the NCD test follows. An LCD later than
                ' the business date gives a negative gap and also passes.
                If DateDiff(DateInterval.Day, v_dt(i).LCD, RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_dt(i).qFundCode, v_strStockCode), 0)) <= 190 Then
                    ' NCD must fall after the day five days before the business date. With the
                    ' business date on day 200, an NCD on day 196 is updated and an NCD on day 195
                    ' is skipped.
                    If v_dt(i).NCD > DateAdd(DateInterval.Day, -5, RiskkUtility.GetBoBizDate(RiskkUtility.GetCloseCycle(v_dt(i).qFundCode, v_strStockCode), 0)) Then
                        v_dt(i).NCD = v_dtNCD
                        v_dt(i).LCD = v_dtLCD
                    Else
                        Continue For
                    End If
                Else
                    Continue For
                End If
            Next
            ' One Update covers the whole table, but only rows whose NCD and LCD were assigned are
            ' in Modified state and get written.
            v_da.Update(v_dt)
        End If
    End Sub

#Region "Price Change"
    ''' <summary>
    ''' Runs the adapter's GetTestData query with both dates, company, fund, corporate event and
    ''' UTFlag in the same order as this method's parameters.
    ''' </summary>
    Public Function pPriceChangeCheck(date1 As Date, date2 As Date, companyID As String, fund As String, corpEvent As String, UTFlag As Short) As DsProGenBo.pPriceChangeCheckDataTable Implements IRadarPortFolioService.pPriceChangeCheck
        Dim ta As New DsProGenBoTableAdapters.pPriceChangeCheckTableAdapter
        Dim dt As New DsProGenBo.pPriceChangeCheckDataTable
        ta.Connection = RiskkCommon.GetConnection()
        dt = ta.GetTestData(date1, date2, companyID, fund, corpEvent, UTFlag)
        Return dt
    End Function

    ''' <summary>
    ''' Returns all limit percentage rows. GetPriceChangeLimitByCorpEvtType below reads the same
    ''' table filtered by event type.
    ''' </summary>
    Public Function pGetLimitPercentage() As DsProGenBo.pGetLimitPercentageDataTable Implements IRadarPortFolioService.pGetLimitPercentage
        Dim ta As New DsProGenBoTableAdapters.pGetLimitPercentageTableAdapter
        Dim dt As New DsProGenBo.pGetLimitPercentageDataTable
        ta.Connection = RiskkCommon.GetConnection()
        dt = ta.GetData()
        Return dt
    End Function

    ''' <summary>
    ''' Filters the limit table by corporate event type through GetDataByABFCorpEvent.
    ''' </summary>
    Public Function GetPriceChangeLimitByCorpEvtType(ABFCorpEvent As String) As DsProGenBo.pGetLimitPercentageDataTable Implements IRadarPortFolioService.GetPriceChangeLimitByCorpEvtType
        Dim ta As New DsProGenBoTableAdapters.pGetLimitPercentageTableAdapter
        Dim dt As New DsProGenBo.pGetLimitPercentageDataTable
        ta.Connection = RiskkCommon.GetConnection()
        dt = ta.GetDataByABFCorpEvent(ABFCorpEvent)
        Return dt
    End Function
#End Region

#Region "Admin"
    ''' <summary>
    ''' AccDate is passed to GetDataBySettleDate, so the lookup is made on the settlement date.
    ''' </summary>
    Public Function GetsettleTrnByAccDate(AccDate As Date) As DsProGenBo.BoDORDAVIOSettlementTrnDataTable Implements IRadarPortFolioService.GetsettleTrnByAccDate
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        Dim dt As New DsProGenBo.BoDORDAVIOSettlementTrnDataTable
        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetDataBySettleDate(AccDate)
        Return dt
    End Function

    ''' <summary>
    ''' Returns True once Update completes; an exception from Update propagates to the caller
    ''' instead of returning False.
    ''' </summary>
    Public Function UpdateSettleTranByDate(ByRef r_DTSettleTran As DsProGenBo.BoDORDAVIOSettlementTrnDataTable) As Boolean Implements IRadarPortFolioService.UpdateSettleTranByDate
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOSettlementTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.Update(r_DTSettleTran)
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Hands the date range, fund and stock to a new ClassAttribution, which does the processing.
    ''' </summary>
    Public Sub PerfAttrProcess(v_dtStartDate As Date, v_dtEndDate As Date, v_sFundCode As String, v_sStockCode As String) Implements IRadarPortFolioService.PerfAttrProcess
        Dim clsPerfAttr As New ClassAttribution()
        clsPerfAttr.PerfAttrProcess(v_dtStartDate, v_dtEndDate, v_sFundCode, v_sStockCode)
    End Sub

    ''' <summary>
    ''' Returns the adapter's result directly, with no intermediate table.
    ''' </summary>
    Public Function GetIRSCashFlow(ByVal v_sMasterID As String) As DsProDevBo.BoAAAIRSCashFlowTrnDataTable Implements IRadarPortFolioService.GetIRSCashFlow
        Dim da As New DsProDevBoTableAdapters.BoAAAIRSCashFlowTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByMasterID(v_sMasterID)
    End Function

    ''' <summary>
    ''' Runs the main settlement reversal first with False as the fourth argument and the caller's
    ''' trade code.
    ''' </summary>
    Public Function SettReverse(v_sSettleID As String, v_dtRevDate As Date, v_dtNewAccDate As Date, v_sTrnCode As String) As Boolean Implements IRadarPortFolioService.SettReverse
        Dim clsRev As New ClassReverse
        Dim bIsValid As Boolean = clsRev.SettReverse(v_sSettleID, v_dtRevDate, v_dtNewAccDate, False, v_sTrnCode)

        ' XI, XO, XC, XP and XS also reverse their companion settlement.
        If Array.IndexOf("XI,XO,XC,XP,XS".Split(","c), v_sTrnCode) >= 0 Then
            ' The companion settlement ID is the original with "X" appended, for example "S100"
            ' becomes "S100X", and it is reversed with an empty trade code. bIsValid is then
            ' overwritten, so the returned value is the companion's result.
            bIsValid = clsRev.SettReverse(v_sSettleID & "X", v_dtRevDate, v_dtNewAccDate, False, "")
        End If

        Return bIsValid

    End Function

    ''' <summary>
    ''' The adapter takes the changed NCD first, then stock, LCD and the check value, while this
    ''' method takes stock first.
    ''' </summary>
    Public Sub UpdateBndTrnNCDduringSecurityChange(v_sStock As String, v_dtLCD As Date, v_dtChgNCD As Date, v_iChk As Integer) Implements IRadarPortFolioService.UpdateBndTrnNCDduringSecurityChange
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.UpdateBndTrnNCDbyStockNCD(v_dtChgNCD, v_sStock, v_dtLCD, v_iChk)
    End Sub

#Region "Data Maintenance"
    ''' <summary>
    ''' Returns every position transaction for the stock code through GetDataByStockCode.
    ''' </summary>
    Public Function GetBoDORDAVIOPositionTrnByStockCode(StockCode As String) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetBoDORDAVIOPositionTrnByStockCode
        Dim daTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        daTrn.Connection = RiskkCommon.GetConnection

        Dim dtTrn As New DsProGenBo.BoDORDAVIOPositionTrnDataTable
        dtTrn = daTrn.GetDataByStockCode(StockCode)

        Return dtTrn
    End Function

    ''' <summary>
    ''' Skips empty tables. Otherwise Update applies every pending insert, update and delete in DT
    ''' to the position transaction table.
    ''' </summary>
    Public Sub AddPositionTrn(DT As DsProGenBo.BoDORDAVIOPositionTrnDataTable) Implements IRadarPortFolioService.AddPositionTrn

        If DT.Count > 0 Then
            Dim taPositionTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
            taPositionTrn.Connection = RiskkCommon.GetConnection()
            taPositionTrn.Update(DT)
        End If

    End Sub

    ''' <summary>
    ''' The connection is set in the object initializer, before the trade-date query runs.
    ''' </summary>
    Public Function GetBoDORDAVIOPositionTrnCPListByTradeDate(ByVal v_dtTradeDate As Date) As DsProGenBo.BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLDataTable Implements IRadarPortFolioService.GetBoDORDAVIOPositionTrnCPListByTradeDate

        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLTableAdapter With
            {
                .Connection = RiskkCommon.GetConnection
            }
        Dim dt As DsProGenBo.BoDORDAVIOPositionTrn_CPListByTradeDate_EQTSBLDataTable = da.GetTranCPListByTradeDate_EQTSBL(v_dtTradeDate)
        Return dt
    End Function

    ''' <summary>
    ''' Returns 1 when the stored procedure returns any rows and -1 when it returns none.
    ''' </summary>
    Function UpdateStockCode(ByVal v_sStockCode As String, ByVal v_sNewStockCode As String, ByVal v_sKeyInBy As String, ByVal v_sStockName As String, ByVal v_sDescription As String) As Integer Implements IRadarPortFolioService.UpdateStockCode
        Dim da As New DsProGenBoTableAdapters.sp_UpdateStockCodeTableAdapter
        da.Connection = RiskkCommon.GetConnection
        Dim iResult As Integer = 0

        ' Audit text for the change, for example "Change A1 to B1" for stock code A1 renamed to
        ' B1.
        Dim myArr() As String = {"Change " & v_sStockCode & " to " & v_sNewStockCode}
        Dim daSDF As New dsSDFTranTableAdapters.aaDORDAVIOSecuritySdfTableAdapter
        Dim dtSDF As New dsSDFTran.aaDORDAVIOSecuritySdfDataTable
        Dim dt As New DsProGenBo.sp_UpdateStockCodeDataTable
        ' The audit entry is written before the rename runs, so it is recorded even if GetData
        ' then throws.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, da, "Update", Nothing, myArr)
        dt = da.GetData(v_sStockCode, v_sNewStockCode, v_sKeyInBy, v_sStockName, v_sDescription)

        If dt.Rows.Count > 0 Then
            iResult = 1
        Else
            iResult = -1
        End If
        Return iResult

    End Function

    ''' <summary>
    ''' The audit call gets the table before Update. At that point rows still carry their pending
    ''' states, which a successful Update accepts and clears.
    ''' </summary>
    Sub UpdateaaDORDAVIOSqlEnqSdf(ByVal v_dtTable As dsSDFGeneral.aaDORDAVIOSqlEnqSdfDataTable) Implements IRadarPortFolioService.UpdateaaDORDAVIOSqlEnqSdf
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIOSqlEnqSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, da, "", v_dtTable, Nothing)
        da.Update(v_dtTable)
    End Sub

    ''' <summary>
    ''' Returns the SQL enquiry setting rows for one ID, in the table type UpdateaaDORDAVIOSqlEnqSdf
    ''' saves.
    ''' </summary>
    Public Function GetaaDORDAVIOSqlEnqSdfByID(ByVal v_strID As String) As dsSDFGeneral.aaDORDAVIOSqlEnqSdfDataTable Implements IRadarPortFolioService.GetaaDORDAVIOSqlEnqSdfByID
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIOSqlEnqSdfTableAdapter()
        da.Connection = RiskkCommon.GetConnection()
        Dim dt As dsSDFGeneral.aaDORDAVIOSqlEnqSdfDataTable = da.GetDataByID(v_strID)
        Return dt
    End Function

    ''' <summary>
    ''' Reads the enquiry table by ID; it uses a different table from GetaaDORDAVIOSqlEnqSdfByID.
    ''' </summary>
    Function GetaaDORDAVIOEnquirySdfByID(ByVal v_strID As String) As dsSDFGeneral.aaDORDAVIOEnquirySdfDataTable Implements IRadarPortFolioService.GetaaDORDAVIOEnquirySdfByID
        Dim da As New dsSDFGeneralTableAdapters.aaDORDAVIOEnquirySdfTableAdapter()
        da.Connection = RiskkCommon.GetConnection()
        Dim dtTemp As dsSDFGeneral.aaDORDAVIOEnquirySdfDataTable = da.GetDataByID(v_strID)
        Return dtTemp

    End Function
#End Region

#Region "IRS"

#Region "IRS Interest and Principal Handling with Veto check of Limit"
    ''' <summary>
    ''' r_DT is ByRef, so the veto and limit values ClassIRS.AssignVetoandLimit puts into the table
    ''' reach the caller.
    ''' </summary>
    Public Sub AssignIRSVetoandLimitTable(ByRef r_DT As DataTable, v_sStockCode As String, v_sTrn As String, v_iRange As Integer, v_dtTradeDate As Date, v_sStockCurr As String) Implements IRadarPortFolioService.AssignIRSVetoandLimitTable
        Dim v_cls As New ClassIRS
        v_cls.AssignVetoandLimit(r_DT, v_sStockCode, v_sTrn, v_iRange, v_dtTradeDate, v_sStockCurr)
    End Sub

    ''' <summary>
    ''' The typed result is converted into a plain DataTable named "IRSHoldingwithLimit" before
    ''' ClassIRS adds limit columns with mode "S" and the limit flag off.
    ''' </summary>
    Public Function LoadIRSHoldingbyStock(v_sStockCode As String, v_sStockCurr As String, v_dtAccDate As Date, v_iRange As Integer) As DataTable Implements IRadarPortFolioService.LoadIRSHoldingbyStock

        Dim dtHst As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Dim da As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        ' g_CompanyID scopes the holding query along with the stock code.
        dtHst = da.GetCurrentIRSHoldingByStock(g_CompanyID, v_sStockCode)
        Dim dtHoldingReturn As New DataTable

        ' The typed result is copied into a plain DataTable so ClassIRS can add columns the typed
        ' schema does not have.
        dtHoldingReturn = RiskkUtility.ConvertTableSerialization("IRSHoldingwithLimit", dtHst)

        Dim clsIRS As New ClassIRS
        ' v_dtAccDate fills the date position of IRSDataTablewithLimit, and the last argument
        ' False switches the limit check off.
        clsIRS.IRSDataTablewithLimit(dtHoldingReturn, v_sStockCode, "S", v_iRange, v_dtAccDate, v_sStockCurr, False)
        Return dtHoldingReturn

    End Function

    ''' <summary>
    ''' Adds the limit columns through ClassIRS.IRSDataTablewithLimit.
    ''' </summary>
    Public Sub IRSDTwithLimit(ByRef v_DT As DataTable, v_sStockCode As String, v_sStockCurr As String, v_sTrnMode As String, v_iRange As Integer, v_dtTradeDate As Date, Optional ov_bLimit As Boolean = True) Implements IRadarPortFolioService.IRSDTwithLimit
        ' ov_bLimit defaults to True here, while LoadIRSHoldingbyStock always passes False.
        Dim clsIRS As New ClassIRS
        clsIRS.IRSDataTablewithLimit(v_DT, v_sStockCode, v_sTrnMode, v_iRange, v_dtTradeDate, v_sStockCurr, ov_bLimit)
    End Sub

    ''' <summary>
    ''' Product type "IRS" is fixed in both branches. By default the query runs on the date range.
    ''' When ov_bGetByMasterID is True it runs on ov_sMasterID, and the start and end dates are not
    ''' sent.
    ''' </summary>
    Function GetIRSTrnListing(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTrnCode As String, Optional ByVal ov_bGetByMasterID As Boolean = False, Optional ByVal ov_sMasterID As String = "") As DsProGenBo.pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable Implements IRadarPortFolioService.GetIRSTrnListing
        Dim dtTrnDetail As New DsProGenBo.pvBoDORDAVIOPositionTrnGetTrnMstExtDataTable
        Dim daTrnDetail As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionTrnGetTrnMstExtTableAdapter
        daTrnDetail.Connection = RiskkCommon.GetConnection
        If ov_bGetByMasterID = False Then
            dtTrnDetail = daTrnDetail.GetData(g_CompanyID, v_sFundCode, v_sStockCode, v_dtStartDate, v_dtEndDate, "IRS", v_sTrnCode)
        Else
            dtTrnDetail = daTrnDetail.GetDataByMasterID(g_CompanyID, v_sFundCode, v_sStockCode, ov_sMasterID, "IRS", v_sTrnCode)
        End If
        Return dtTrnDetail
    End Function

    ''' <summary>
    ''' The fourth argument to ClassIRS.ReverseIRSEvent is always True; only the reverse-all flag
    ''' comes from the caller.
    ''' </summary>
    Public Function ReverseIRSEvent(v_DT As DataTable, v_dtAccDate As Date, v_dtRevDate As Date, v_bReverseAll As Boolean) As Boolean Implements IRadarPortFolioService.ReverseIRSEvent
        Dim v_clsIRS As New ClassIRS
        Return v_clsIRS.ReverseIRSEvent(v_DT, v_dtAccDate, v_dtRevDate, True, v_bReverseAll)
    End Function
    ''' <summary>
    ''' #12:00:00 AM# has no date part, so it is the minimum Date value and ClassIRS receives that
    ''' when no pay date is given. The present-value flag and discount rate default to False and 0.
    ''' </summary>
    Function IRSInterest(ByVal v_sMasterID As String, ByVal v_dUnit As Double, ByVal v_dFloatRate As Double, ByVal v_dFixRate As Double, ByVal v_dtValDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dtPurchaseDate As Date, ByVal v_dtMatDate As Date, ByVal v_iBasis As Integer, ByVal v_iFrequency As Integer, ByVal v_sSettleCurr As String, Optional ByVal v_bPV As Boolean = False, Optional ByVal v_dtPayDate As Date = #12:00:00 AM#, Optional ByVal v_dDiscRate As Double = 0) As Double Implements IRadarPortFolioService.IRSInterest
        Dim clsIRS As New ClassIRS
        Return clsIRS.IRSInterest(v_sMasterID, v_dUnit, v_dFloatRate, v_dFixRate, v_dtValDate, v_dtLCD, v_dtNCD, v_dtPurchaseDate, v_dtMatDate, v_iBasis, v_iFrequency, v_sSettleCurr, v_bPV, v_dtPayDate, v_dDiscRate)
    End Function

#End Region
    ''' <summary>
    ''' g_CompanyID is sent ahead of fund and stock. The typed table is returned directly, without
    ''' the limit columns LoadIRSHoldingbyStock adds.
    ''' </summary>
    Public Function LoadIRSHoldingbyFundNStock(v_sFundCode As String, v_sStockCode As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable Implements IRadarPortFolioService.LoadIRSHoldingbyFundNStock
        'From IRS Derivative Holding Table only 
        'Use Fund as criteria to populate and distribute the IRS Event accordingly
        Dim dtHst As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Dim da As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentIRSHoldingbyStockTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        dtHst = da.GetCurrentIRSHoldingByFundNStock(g_CompanyID, v_sFundCode, v_sStockCode)

        Return dtHst

    End Function

    ''' <summary>
    ''' ByRef, so ClassIRS.IRSFixing's changes to r_DT come back to the caller along with the fixing
    ''' date and both switches.
    ''' </summary>
    Public Sub IRSFixing(ByRef r_DT As DataTable, v_dtFixDate As Date, v_bAutoSettle As Boolean, v_bIntInAdv As Boolean) Implements IRadarPortFolioService.IRSFixing
        Dim clsIRS As New ClassIRS
        clsIRS.IRSFixing(r_DT, v_dtFixDate, v_bAutoSettle, v_bIntInAdv)
    End Sub

    ''' <summary>
    ''' Passes fund, stock, master ID and IRS type to the cash flow procedure in that order.
    ''' </summary>
    Public Function IRSCshFlow(v_sFundCode As String, v_sStockCode As String, v_sMasterID As String, v_sIRSType As String) As DsProDevBo.spGenIRSCashFlowDataTable Implements IRadarPortFolioService.IRSCshFlow
        Dim dtCshFlow As New DsProDevBo.spGenIRSCashFlowDataTable
        Dim da As New DsProDevBoTableAdapters.spGenIRSCashFlowTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        dtCshFlow = da.GetData(v_sFundCode, v_sStockCode, v_sMasterID, v_sIRSType)

        Return dtCshFlow
    End Function
#End Region


#Region "FWD"

    '=================FWD====================

    Function ReverseFWDEvent(ByVal v_sMasterID As String, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sStockCode As String) As Boolean Implements IRadarPortFolioService.ReverseFWDEvent
        ' A new ClassFWD handles the whole reversal and its Boolean result is returned unchanged.
        Dim clsFWD As New ClassFWD
        Return clsFWD.ReverseFWDEvent(v_sMasterID, v_dtRevAccDate, v_dtRevDate, v_sStockCode)
    End Function

    ''' <summary>
    ''' Sends the caller's WCF identity name as the last query argument.
    ''' ServiceSecurityContext.Current is Nothing on an unsecured call, which makes this throw.
    ''' </summary>
    Public Function LoadFWDHoldingbyFundNStock(v_sFundCode As String, v_sStockCode As String, v_MasterID As String) As DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable Implements IRadarPortFolioService.LoadFWDHoldingbyFundNStock
        'From FWD Derivative Holding Table only 
        'Use Fund as criteria to populate and distribute the FWD Event accordingly
        Dim dt As New DsProGenBo.pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockDataTable
        Dim da As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionMstHstSelectCurrentFWDHoldingByStockTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        dt = da.GetCurrentFWDByFundNStockCode(g_CompanyID, v_sStockCode, v_sFundCode, v_MasterID, ServiceSecurityContext.Current.PrimaryIdentity.Name)

        Return dt

    End Function


    Function GetFWDTrnListing(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable Implements IRadarPortFolioService.GetFWDTrnListing
        'SP is based on Acc Date
        Dim dtTrnDetail As New DsProGenBo.pvBoDORDAVIOPositionTrnGetFWDTrnListDataTable
        Dim daTrnDetail As New DsProGenBoTableAdapters.pvBoDORDAVIOPositionTrnGetFWDTrnListTableAdapter
        daTrnDetail.Connection = RiskkCommon.GetConnection()
        ' Company comes first, then fund, stock, the two dates and the trade code.
        dtTrnDetail = daTrnDetail.GetData(g_CompanyID, v_sFundCode, v_sStockCode, v_dtStartDate, v_dtEndDate, v_sTrnCode)
        Return dtTrnDetail
    End Function
#End Region

#Region "Inv Evt"
    ''' <summary>
    ''' Returns the string produced by ClassEquity.UpdateInvEventTrn for the saved rows and group
    ''' ID.
    ''' </summary>
    Function UpdateInvEventTrn(ByVal v_DTInvEvt As DsProEqtBo.BoDORDAVIOInvEventTrnDataTable, ByVal v_sGroupID As String) As String Implements IRadarPortFolioService.UpdateInvEventTrn
        Dim clsEqt As New ClassEquity
        Return clsEqt.UpdateInvEventTrn(v_DTInvEvt, v_sGroupID)
    End Function
    ''' <summary>
    ''' The row count v_sTop is passed to the adapter ahead of the event declaration ID.
    ''' </summary>
    Function GetInvEvtGrpIDLookup(ByVal v_sEvtDecID As String, ByVal v_sTop As Integer) As DsProEqtBo.InvEventLookupDataTable Implements IRadarPortFolioService.GetInvEvtGrpIDLookup
        Dim dt As New DsProEqtBo.InvEventLookupDataTable
        Dim da As New DsProEqtBoTableAdapters.InvEventLookupTableAdapter
        da.Connection = RiskkCommon.GetConnection

        dt = da.GetDataInvEventGrpIDTop(v_sTop, v_sEvtDecID)
        Return dt
    End Function

    ''' <summary>
    ''' Returns every investment event row in the group, in the table type UpdateInvEventTrn
    ''' accepts.
    ''' </summary>
    Function GetInvEvtGrpRec(ByVal v_sGroupID As String) As DsProEqtBo.BoDORDAVIOInvEventTrnDataTable Implements IRadarPortFolioService.GetInvEvtGrpRec
        Dim dt As New DsProEqtBo.BoDORDAVIOInvEventTrnDataTable
        Dim da As New DsProEqtBoTableAdapters.BoDORDAVIOInvEventTrnTableAdapter

        da.Connection = RiskkCommon.GetConnection
        dt = da.GetDataByEventGroupID(v_sGroupID)
        Return dt
    End Function
#End Region


#Region "GST"
    ''' <summary>
    ''' Passes fund, the start and end dates, and the upload flag in that order.
    ''' </summary>
    Function GetGSTTrnByFundNPayDate(ByVal v_sFundCode As String, ByVal v_dtPayDate As Date, ByVal v_dtEndate As Date, ByVal v_iUploadFlag As Integer) As DsProGenGST.BoAAAGSTPaymentTrnDataTable Implements IRadarPortFolioService.GetGSTTrnByFundNPayDate
        Dim dtGSTTrn As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
        Dim daGSTTrn As New DsProGenGSTTableAdapters.BoAAAGSTPaymentTrnTableAdapter
        daGSTTrn.Connection = RiskkCommon.GetConnection

        dtGSTTrn = daGSTTrn.GetDataByFundNDate(v_sFundCode, v_dtPayDate, v_dtEndate, v_iUploadFlag)
        Return dtGSTTrn
    End Function

    ''' <summary>
    ''' The adapter takes the GST GL first, then the trial balance date, then the service GL, unlike
    ''' this method's date-first order.
    ''' </summary>
    Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal v_TBDate As Date, ByVal v_sGSTGL As String, ByVal v_sServGL As String) As DsProGenBo.pvBoDORDAVIODailyTrialBalanceMstGetGSTDataTable Implements IRadarPortFolioService.GetGSTAmtNServAmtbyTBDateNShortGL
        Dim dtGSTTB As New DsProGenBo.pvBoDORDAVIODailyTrialBalanceMstGetGSTDataTable
        Dim daGSTTB As New DsProGenBoTableAdapters.pvBoDORDAVIODailyTrialBalanceMstGetGSTTableAdapter
        daGSTTB.Connection = RiskkCommon.GetConnection

        dtGSTTB = daGSTTB.GetDataByTBDateNShortGL(v_sGSTGL, v_TBDate, v_sServGL)

        Return dtGSTTB

    End Function

    ''' <summary>
    ''' Returns trial balance rows for one date, fund and GL code, passed in the same order.
    ''' </summary>
    Public Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal v_TBDate As Date, ByVal v_sqFundCode As String, ByVal v_sGLCode As String) As DsProGenBo.BoDORDAVIODailyTrialBalanceMstDataTable Implements IRadarPortFolioService.GetDailyTrialBalancebyTBDateqFundCodeGLCode
        Dim dt As New DsProGenBo.BoDORDAVIODailyTrialBalanceMstDataTable
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIODailyTrialBalanceMstTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetDataByTBDateqFundCodeGLCode(v_TBDate, v_sqFundCode, v_sGLCode)

        Return dt
    End Function

    ''' <summary>
    ''' Reads GST payment rows by invoice number through GetDataByInvNo.
    ''' </summary>
    Public Function GetGSTTrnByInvNo(ByVal v_sInv As String) As DsProGenGST.BoAAAGSTPaymentTrnDataTable Implements IRadarPortFolioService.GetGSTTrnByInvNo
        Dim dtGSTTrn As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
        Dim daGSTTrn As New DsProGenGSTTableAdapters.BoAAAGSTPaymentTrnTableAdapter
        daGSTTrn.Connection = RiskkCommon.GetConnection

        dtGSTTrn = daGSTTrn.GetDataByInvNo(v_sInv)
        Return dtGSTTrn
    End Function

    ''' <summary>
    ''' Returns GST payment rows by upload flag alone, with no fund or date filter.
    ''' </summary>
    Public Function GetGSTByUploadFlag(ByVal v_iFlag As Integer) As DsProGenGST.BoAAAGSTPaymentTrnDataTable Implements IRadarPortFolioService.GetGSTByUploadFlag
        Dim dtGST As New DsProGenGST.BoAAAGSTPaymentTrnDataTable
        Dim daGST As New DsProGenGSTTableAdapters.BoAAAGSTPaymentTrnTableAdapter
        daGST.Connection = RiskkCommon.GetConnection

        dtGST = daGST.GetDataByUploadFlag(v_iFlag)
        Return dtGST
    End Function

    ''' <summary>
    ''' Returns every rate row; GetGSTRateSdfByCountryNDate narrows the same table.
    ''' </summary>
    Public Function GetGSTRateSdf() As DsProGenGST.aaAAAVATRateSdfDataTable Implements IRadarPortFolioService.GetGSTRateSdf
        Dim dt As New DsProGenGST.aaAAAVATRateSdfDataTable
        Dim da As New DsProGenGSTTableAdapters.aaAAAVATRateSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetData()

        Return dt
    End Function

    ''' <summary>
    ''' Returns every client row; UpdateGSTClient saves edits to this table type.
    ''' </summary>
    Public Function GetGSTClientSdf() As DsProGenGST.aaAAAGSTClientSdfDataTable Implements IRadarPortFolioService.GetGSTClientSdf
        Dim dt As New DsProGenGST.aaAAAGSTClientSdfDataTable
        Dim da As New DsProGenGSTTableAdapters.aaAAAGSTClientSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetData()

        Return dt
    End Function

    ''' <summary>
    ''' Filters rates by country and effective date through GetDataByCountryIDNDate.
    ''' </summary>
    Public Function GetGSTRateSdfByCountryNDate(ByVal v_sCountry As String, ByVal v_EffectiveDate As Date) As DsProGenGST.aaAAAVATRateSdfDataTable Implements IRadarPortFolioService.GetGSTRateSdfByCountryNDate
        Dim dt As New DsProGenGST.aaAAAVATRateSdfDataTable
        Dim da As New DsProGenGSTTableAdapters.aaAAAVATRateSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetDataByCountryIDNDate(v_sCountry, v_EffectiveDate)
        Return dt
    End Function

    ''' <summary>
    ''' Filters the GST client table by client code.
    ''' </summary>
    Public Function GetGSTClientSdfByClientCode(ByVal v_sClientCode As String) As DsProGenGST.aaAAAGSTClientSdfDataTable Implements IRadarPortFolioService.GetGSTClientSdfByClientCode
        Dim dt As New DsProGenGST.aaAAAGSTClientSdfDataTable
        Dim da As New DsProGenGSTTableAdapters.aaAAAGSTClientSdfTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetDataByClientCode(v_sClientCode)
        Return dt
    End Function

    ''' <summary>
    ''' Audits before saving, while the rows still carry their pending states, then writes them in
    ''' one Update.
    ''' </summary>
    Sub UpdateGSTRate(ByVal v_DT As DsProGenGST.aaAAAVATRateSdfDataTable) Implements IRadarPortFolioService.UpdateGSTRate
        Dim daax As New DsProGenGSTTableAdapters.aaAAAVATRateSdfTableAdapter
        daax.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, daax, "", v_DT, Nothing)
        daax.Update(v_DT)
    End Sub

    ''' <summary>
    ''' Returns the stored procedure's rows for the date range, passed start first.
    ''' </summary>
    Function GetGAFByDate(ByVal v_StartDate As Date, ByVal v_EndDate As Date) As DsProGenGST.sp_GenerateGAFTxtDataTable Implements IRadarPortFolioService.GetGAFByDate

        Dim dt As New DsProGenGST.sp_GenerateGAFTxtDataTable
        Dim da As New DsProGenGSTTableAdapters.sp_GenerateGAFTxtTableAdapter
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetGAFByDate(v_StartDate, v_EndDate)

        Return dt

    End Function

    ''' <summary>
    ''' Follows the same audit-then-Update order as UpdateGSTRate, using the client table adapter.
    ''' </summary>
    Sub UpdateGSTClient(ByVal v_DT As DsProGenGST.aaAAAGSTClientSdfDataTable) Implements IRadarPortFolioService.UpdateGSTClient

        Dim daax As New DsProGenGSTTableAdapters.aaAAAGSTClientSdfTableAdapter
        daax.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, daax, "", v_DT, Nothing)
        daax.Update(v_DT)

    End Sub

#End Region


    ''' <summary>
    ''' Returns ClassEquity's untyped table for the stock, basis and both dates.
    ''' </summary>
    Public Function GetMultiPurposeCorpEvtHolding(v_sStockCode As String, v_iBasis As Integer, v_dtValueDate As Date, v_dtAccDate As Date) As DataTable Implements IRadarPortFolioService.GetMultiPurposeCorpEvtHolding
        Dim dtCE As New DataTable
        Dim clsAttr As New ClassEquity
        dtCE = clsAttr.GetMultiPurposeCorpEvtHolding(v_sStockCode, v_iBasis, v_dtValueDate, v_dtAccDate)
        Return dtCE
    End Function

    ''' <summary>
    ''' The adapter takes fund and stock before trade date and trade code.
    ''' </summary>
    Public Function GetCorpEvtSplitList(v_dtTradeDate As Date, v_sTrnCode As String, v_sFundCode As String, v_sStockCode As String) As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetCorpEvtSplitList

        Dim da As New DsProGenBoTableAdapters.v_BoDORDAVIOPositionTrnTableAdapter With
        {
        .Connection = RiskkCommon.GetConnection
        }
        Dim dt As DsProGenBo.v_BoDORDAVIOPositionTrnDataTable = da.GetDataByFundStockTradeDateNTrnCode(v_sFundCode, v_sStockCode, v_dtTradeDate, v_sTrnCode)

        Return dt

    End Function

    ''' <summary>
    ''' The procedure takes the date range and trade code first, then fund, stock and event ID, the
    ''' reverse of this method's leading event ID.
    ''' </summary>
    Function GetCorpEventAfterSplit(ByVal v_sEventID As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As DsProEqtBo.spGetCorpEvtSplitDataDataTable Implements IRadarPortFolioService.GetCorpEventAfterSplit
        Dim taTrn As New DsProEqtBoTableAdapters.spGetCorpEvtSplitDataTableAdapter
        Dim dtTrn As New DsProEqtBo.spGetCorpEvtSplitDataDataTable
        taTrn.Connection = RiskkCommon.GetConnection
        dtTrn = taTrn.GetData(v_dtStartDate, v_dtEndDate, v_sTrnCode, v_sFundCode, v_sStockCode, v_sEventID)
        Return dtTrn
    End Function

    ''' <summary>
    ''' Delegates to ClassEquity.SaveSplitCorpEvtTrn and returns its Boolean unchanged.
    ''' </summary>
    Public Function SaveSplitCorpEvtTrn(v_DT As DataTable, v_dtAccDate As Date, v_dtRevDate As Date, v_sRemarks As String, v_bSplit As Boolean, v_bBatch As Boolean) As Boolean Implements IRadarPortFolioService.SaveSplitCorpEvtTrn
        Dim clsEqt As New ClassEquity
        Return clsEqt.SaveSplitCorpEvtTrn(v_DT, v_dtAccDate, v_dtRevDate, v_sRemarks, v_bSplit, v_bBatch)
    End Function

#Region "Bond"
    ''' <summary>
    ''' The adapter expects asset class, trade code, accounting date, fund and stock, so the date
    ''' moves from last to third.
    ''' </summary>
    Public Function GetTranbyAssetClassTrnCodeFundStock(v_sAssetClass As String, v_sTrnCode As String, v_sFund As String, v_sStock As String, v_dtAccDate As Date) As DsProGenBo.BoDORDAVIOPositionTrnDataTable Implements IRadarPortFolioService.GetTranbyAssetClassTrnCodeFundStock
        Dim daTrn As New DsProGenBoTableAdapters.BoDORDAVIOPositionTrnTableAdapter
        daTrn.Connection = RiskkCommon.GetConnection

        Dim dt As DsProGenBo.BoDORDAVIOPositionTrnDataTable = daTrn.GetDataByAssetClassTrncodeFundStock(v_sAssetClass, v_sTrnCode, v_dtAccDate, v_sFund, v_sStock)

        Return dt
    End Function
    ''' <summary>
    ''' Hands every value straight to ClassBond.AddBndCapitalization.
    ''' </summary>
    Public Sub AddCouponCapitalisation(v_sEventID As String, v_dAmount As Double, v_dExpenses As Double, v_dtAccDate As Date, v_dUnit As Double, v_dPrice As Double, v_sRemark As String) Implements IRadarPortFolioService.AddCouponCapitalisation
        Dim clsBND As New ClassBond
        clsBND.AddBndCapitalization(v_sEventID, v_dAmount, v_dExpenses, v_dtAccDate, v_dUnit, v_dPrice, v_sRemark)
    End Sub

    ''' <summary>
    ''' Passes every caller value through to ClassBond.AddBndMultipurposeTrn and appends Nothing,
    ''' Nothing, False as fixed trailing arguments.
    ''' </summary>
    Public Sub AddBNDMultipurposeTrn(v_sFund As String, v_sStock As String, v_sMasterID As String, v_iTrnMode As Integer, v_dtAccDate As Date, v_dtValueDate As Date, v_dtReversalDate As Date, v_dUnit As Double, v_dPrice As Double, v_dYield As Double, v_dAmount As Double, v_dExpenses As Double, v_dAmorAccre As Double, v_dPreAcq As Double, v_sRemark As String, v_dtMaturityDate As Date, v_dExchangeRate As Double, v_dIncome As Double, v_sInvType As String, v_sParcelID As String, v_sCPCode As String, v_dCost As Double, v_dGains As Double) Implements IRadarPortFolioService.AddBNDMultipurposeTrn
        Dim clsBND As New ClassBond
        clsBND.AddBndMultipurposeTrn(v_sFund, v_sStock, v_sMasterID, v_iTrnMode, v_dtAccDate, v_dtValueDate, v_dtReversalDate, v_dUnit, v_dPrice, v_dYield, v_dAmount, v_dExpenses, v_dAmorAccre, v_dPreAcq, v_sRemark, v_dtMaturityDate, v_dExchangeRate, v_dIncome, v_sInvType, v_sParcelID, v_sCPCode, v_dCost, v_dGains, Nothing, Nothing, False)
    End Sub

    ''' <summary>
    ''' Same pass-through as AddBNDMultipurposeTrn, adding daily profit and LCD and appending
    ''' Nothing, False.
    ''' </summary>
    Public Sub AddBNDP2PTrn(v_sFund As String, v_sStock As String, v_sMasterID As String, v_iTrnMode As Integer, v_dtAccDate As Date, v_dtValueDate As Date, v_dtReversalDate As Date, v_dUnit As Double, v_dPrice As Double, v_dYield As Double, v_dAmount As Double, v_dExpenses As Double, v_dAmorAccre As Double, v_dPreAcq As Double, v_sRemark As String, v_dtMaturityDate As Date, v_dExchangeRate As Double, v_dIncome As Double, v_sInvType As String, v_sParcelID As String, v_sCPCode As String, v_dCost As Double, v_dGains As Double, v_dDailyProfit As Double, v_dtLCD As Date) Implements IRadarPortFolioService.AddBNDP2PTrn
        Dim clsBND As New ClassBond
        clsBND.AddBndP2PTrn(v_sFund, v_sStock, v_sMasterID, v_iTrnMode, v_dtAccDate, v_dtValueDate, v_dtReversalDate, v_dUnit, v_dPrice, v_dYield, v_dAmount, v_dExpenses, v_dAmorAccre, v_dPreAcq, v_sRemark, v_dtMaturityDate, v_dExchangeRate, v_dIncome, v_sInvType, v_sParcelID, v_sCPCode, v_dCost, v_dGains, v_dDailyProfit, v_dtLCD, Nothing, False)
    End Sub

#End Region

#Region "FX"
    ''' <summary>
    ''' ByRef, so changes ClassFX.AddMultiFRXTrn makes to v_DT are returned to the caller.
    ''' </summary>
    Public Sub AddMultiFRXTrn(ByRef v_DT As DataTable, v_dtAccDate As Date) Implements IRadarPortFolioService.AddMultiFRXTrn
        Dim clsFX As New ClassFX
        clsFX.AddMultiFRXTrn(v_DT, v_dtAccDate)
    End Sub

#End Region

#Region "All"
    ''' <summary>
    ''' Passes all arguments unchanged, in the same order, to ClassTransaction.AddMultipurposeTrn.
    ''' </summary>
    Public Sub AddMultipurposeTrn(v_DT As DataTable, v_sEditType As String, v_dtHstDate As Date, v_dtAccDate As Date, v_dUnit As Decimal, v_dExFaceValue As Decimal, v_dPrice As Double, v_dCostSC As Decimal, v_dPreAcqSC As Decimal, v_dIncome As Decimal, v_dExpenses As Decimal, v_dAmortAccre As Decimal, v_dGains As Decimal, v_bImpairment As Boolean, v_dGrossProceed As Decimal, v_dNetProceed As Decimal, v_dExchgRate As Double, v_dPurchaseYTM As Double, v_dAmortYTM As Double, v_dRefPrice As Double, v_dtMatDate As Date, v_bChgMatDate As Boolean, v_sValMethod As String, v_bChgValMethod As Boolean, v_iCshMstAcrVal As Integer, v_bChgCshMstAcrVal As Boolean, v_sCPCode As String, v_sRemarks As String, v_sRefNo As String) Implements IRadarPortFolioService.AddMultipurposeTrn
        Dim clsTran As New ClassTransaction
        clsTran.AddMultipurposeTrn(v_DT, v_sEditType, v_dtHstDate, v_dtAccDate, v_dUnit, v_dExFaceValue, v_dPrice, v_dCostSC, v_dPreAcqSC, v_dIncome, v_dExpenses, v_dAmortAccre, v_dGains, v_bImpairment, v_dGrossProceed, v_dNetProceed, v_dExchgRate, v_dPurchaseYTM, v_dAmortYTM, v_dRefPrice, v_dtMatDate, v_bChgMatDate, v_sValMethod, v_bChgValMethod, v_iCshMstAcrVal, v_bChgCshMstAcrVal, v_sCPCode, v_sRemarks, v_sRefNo)
    End Sub

#End Region

#Region "RiskManagement"

    ''' <summary>
    ''' Hands the generation date to ClassECL.WriteCSV; the method returns nothing.
    ''' </summary>
    Public Sub GenCSVRamEcl(GenDate As Date) Implements IRadarPortFolioService.GenCSVRamEcl
        ClassECL.WriteCSV(GenDate)
    End Sub

    ''' <summary>
    ''' r_sMesg is ByRef, so the message set by ClassECL.UpdateMstWithSPPI comes back to the caller.
    ''' </summary>
    Public Sub UpdateMstWithSPPI(ByVal dtProcessDate As Date, ByRef r_sMesg As String) Implements IRadarPortFolioService.UpdateMstWithSPPI
        ClassECL.UpdateMstWithSPPI(dtProcessDate, r_sMesg)
    End Sub

    ''' <summary>
    ''' Same message hand-back as UpdateMstWithSPPI, through ClassECL.UpdateMstWithPSECL.
    ''' </summary>
    Public Sub UpdateMstWithPSECL(ByVal dtProcessDate As Date, ByRef r_sMesg As String) Implements IRadarPortFolioService.UpdateMstWithPSECL
        ClassECL.UpdateMstWithPSECL(dtProcessDate, r_sMesg)
    End Sub

    ''' <summary>
    ''' Returns the report rows for the given date straight from the adapter.
    ''' </summary>
    Public Function GenerateSPPIPassFailReport(v_dtReportDate As Date) As DsProBndBo.SPPIPassFailReportDataTable Implements IRadarPortFolioService.GenerateSPPIPassFailReport
        Dim daSPPIHst As New DsProBndBoTableAdapters.SPPIPassFailReportTableAdapter
        daSPPIHst.Connection = RiskkCommon.GetConnection
        Return daSPPIHst.GetDataByRptDate(v_dtReportDate)
    End Function

    ''' <summary>
    ''' Looks up SPPI history by date and stock code.
    ''' </summary>
    Public Function GetBoAAASSPIHstByDateStock(ByVal v_dtDate As Date, ByVal v_sStockCode As String) As DsProBndBo.BoAAASPPIHstDataTable Implements IRadarPortFolioService.GetBoAAASSPIHstByDateStock
        Dim daSPPIHst As New DsProBndBoTableAdapters.BoAAASPPIHstTableAdapter
        daSPPIHst.Connection = RiskkCommon.GetConnection
        Return daSPPIHst.GetDataByDate_Stock(v_dtDate, v_sStockCode)
    End Function
    ''' <summary>
    ''' Writes an audit entry before Update, while the rows still hold their pending changes.
    ''' </summary>
    Sub UpdateBoAAASSPIHst(v_dt As DsProBndBo.BoAAASPPIHstDataTable) Implements IRadarPortFolioService.UpdateBoAAASSPIHst

        Dim daBoAAASSPIHst As New DsProBndBoTableAdapters.BoAAASPPIHstTableAdapter
        daBoAAASSPIHst.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, daBoAAASSPIHst, "", v_dt, Nothing)
        daBoAAASSPIHst.Update(v_dt)
    End Sub

    ''' <summary>
    ''' Copies SPPI history into the master table for the date, always with 0 and "%%" for the other
    ''' three arguments.
    ''' </summary>
    Sub UpdateMstFromSPPIHst(ByVal v_dtDate As Date) Implements IRadarPortFolioService.UpdateMstFromSPPIHst

        Dim daMst As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        daMst.Connection = RiskkCommon.GetConnection
        daMst.ECLUpdateMstfromBoAAASPPIHst(v_dtDate, 0, "%%", "%%")

    End Sub
    ''' <summary>
    ''' Returns the diminution report rows for the date straight from the adapter.
    ''' </summary>
    Public Function GenerateECLDiminutionReport(v_dtReportDate As Date) As DsProBndBo.ECLDiminutionReportDataTable Implements IRadarPortFolioService.GenerateECLDiminutionReport
        Dim daS_RPT As New DsProBndBoTableAdapters.ECLDiminutionReportTableAdapter
        daS_RPT.Connection = RiskkCommon.GetConnection
        Return daS_RPT.GetDataByRptDate(v_dtReportDate)
    End Function
    ''' <summary>
    ''' Assigning to the function name sets the return value. The Boolean and both ByRef messages
    ''' come straight from ClassSODEOD.
    ''' </summary>
    Public Function ImportTmpBPAMERS_Staging(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements IRadarPortFolioService.ImportTmpBPAMERS_Staging
        ImportTmpBPAMERS_Staging = ClassSODEOD.ImportTmpBPAMERS_Staging(v_dtBoBizDate, r_sMesg, r_sErrMesg)
    End Function

    ''' <summary>
    ''' Same pattern as ImportTmpBPAMERS_Staging, through ClassSODEOD.ImportECL_StagingPolicy.
    ''' </summary>
    Public Function ImportECL_StagingPolicy(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean Implements IRadarPortFolioService.ImportECL_StagingPolicy
        ImportECL_StagingPolicy = ClassSODEOD.ImportECL_StagingPolicy(v_dtBoBizDate, r_sMesg, r_sErrMesg)
    End Function

    'For FORTS
    Function GetMultiPurposeHolding(v_dtHistoryDate As Date, v_sFundCode As String, v_sStockCode As String) As DsProGenBo.BoDORDAVIOPositionMstHstDataTable Implements IRadarPortFolioService.GetMultiPurposeHolding
        ' Returns holding rows for one history date, fund and stock, passed in that order.
        Dim da As New DsProGenBoTableAdapters.BoDORDAVIOPositionMstHstTableAdapter
        Dim dt As DsProGenBo.BoDORDAVIOPositionMstHstDataTable
        da.Connection = RiskkCommon.GetConnection
        dt = da.GetDataByDateFundStock(v_dtHistoryDate, v_sFundCode, v_sStockCode)
        Return dt
    End Function
#End Region

End Class
End Namespace
