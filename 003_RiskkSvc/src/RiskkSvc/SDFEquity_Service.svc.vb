' Serves WCF operations for equity securities and types, CDS records, CDS and exchange broker
' assignments, counterparty exchange fee rates and per-user FoEqtFavBroker rows. Each method
' builds its own table adapter on RiskkCommon.GetConnection and runs a single query, Fill, Update
' or delete, so no state carries between calls. Save methods pass the adapter and the table to
' ClassAudit.AuditLog before Update, which then applies each row's insert, update or delete
' according to its row state. The bulk delete methods call only the adapter's delete query.
Imports RiskkSvc
Imports System.ServiceModel

Namespace RiskkSvc
Public Class SDFEquityService
    Implements ISDFEquityService

    ''' <summary>
    ''' An empty table is skipped entirely. Otherwise auditing runs before Update, while the rows
    ''' still carry their added or modified state, because Update with default adapter settings
    ''' accepts the changes.
    ''' </summary>
    Public Sub AddEQTSecurity(DT As dsSDFEquity.aaEqtSecurityPdfDataTable) Implements ISDFEquityService.AddEQTSecurity
        If DT.Count > 0 Then
            Dim ta As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
            ta.Connection = RiskkCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, ta, , DT)
            ta.Update(DT)
        End If
    End Sub

    Public Function GetEqtSecuritys() As dsSDFEquity.aaEqtSecurityPdfDataTable Implements ISDFEquityService.GetEqtSecuritys
        Dim ta As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
        Dim DT As New dsSDFEquity.aaEqtSecurityPdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetData()
    End Function

    Public Function GetEqtSecurityByStockCode(StockCode As String) As dsSDFEquity.aaEqtSecurityPdfDataTable Implements ISDFEquityService.GetEqtSecurityByStockCode
        Dim ta As New dsSDFEquityTableAdapters.aaEqtSecurityPdfTableAdapter
        Dim DT As New dsSDFEquity.aaEqtSecurityPdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        ' Matches the code through the adapter's EqtLink query, the same kind of link lookup the
        ' derivative service uses.
        Return ta.GetDataByEqtLink(StockCode)
    End Function

    Public Function GetEqtSecurityListByExchangeByLookup(v_sExchange As String, v_sSearch As String) As dsSDFEquity.v_aaEqtSecPdfDataTable Implements ISDFEquityService.GetEqtSecurityListByExchangeByLookup
        Dim TA As New dsSDFEquityTableAdapters.v_aaEqtSecPdfTableAdapter
        Dim DT As dsSDFEquity.v_aaEqtSecPdfDataTable
        TA.Connection = RiskkCommon.GetConnection
        ' Both the exchange and the search text go to the adapter's lookup query, which decides
        ' how the search text is matched.
        DT = TA.GetDataByExchangeByLookUp(v_sExchange, v_sSearch)
        Return DT
    End Function

    Public Function GetEqtSecurityListByExchange(v_sExchange As String) As dsSDFEquity.v_aaEqtSecPdfDataTable Implements ISDFEquityService.GetEqtSecurityListByExchange
        Dim TA As New dsSDFEquityTableAdapters.v_aaEqtSecPdfTableAdapter
        Dim DT As dsSDFEquity.v_aaEqtSecPdfDataTable
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByExchange(v_sExchange)
        Return DT
    End Function

    Public Function GetCDS() As dsSDFEquity.aaAAACDSSdfDataTable Implements ISDFEquityService.GetCDS
        Dim TA As New dsSDFEquityTableAdapters.aaAAACDSSdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        Dim DT As New dsSDFEquity.aaAAACDSSdfDataTable
        ' Fills a new table through Fill rather than GetData. Both give the same typed table, here
        ' holding every row of the default query.
        TA.Fill(DT)
        Return DT
    End Function

    Public Function GetEquityType() As dsSDFEquity.aaEqtTypePdfDataTable Implements ISDFEquityService.GetEquityType
        Dim ta As New dsSDFEquityTableAdapters.aaEqtTypePdfTableAdapter
        Dim DT As New dsSDFEquity.aaEqtTypePdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetData()
    End Function

    Public Sub UpdateCDSBroker(v_DT As dsSDFEquity.aaAAACDSBrokerSdfDataTable) Implements ISDFEquityService.UpdateCDSBroker
        Dim TA As New dsSDFEquityTableAdapters.aaAAACDSBrokerSdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        ' Audited under the Setting category, then saved by row state.
        ClassAudit.AuditLog(ClassAudit.Category.Setting, TA, , v_DT)
        TA.Update(v_DT)
    End Sub

    Public Function GetCDSBrokerByCDSCPFund(v_strCDS As String, v_strCP As String, v_strFundCode As String) As dsSDFEquity.aaAAACDSBrokerSdfDataTable Implements ISDFEquityService.GetCDSBrokerByCDSCPFund
        Dim TA As New dsSDFEquityTableAdapters.aaAAACDSBrokerSdfTableAdapter
        Dim DT As dsSDFEquity.aaAAACDSBrokerSdfDataTable
        TA.Connection = RiskkCommon.GetConnection
        DT = TA.GetDataByCDSCPFund(v_strCDS, v_strCP, v_strFundCode)
        Return DT
    End Function

    Public Sub UpdateFoEqtBrokerPdf(v_DT As dsSDFEquity.FoEqtBrokerPdfDataTable) Implements ISDFEquityService.UpdateFoEqtBrokerPdf
        Dim TA As New dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter
        TA.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Setting, TA, , v_DT)
        TA.Update(v_DT)
    End Sub

    Public Sub DeletAllByFund_Exchange(v_strFund As String, v_strExchange As String) Implements ISDFEquityService.DeletAllByFund_Exchange
        Dim ta As New dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' Removes every broker row for the fund on that exchange in one query. Unlike the Update
        ' methods, no ClassAudit.AuditLog call comes before it.
        ta.DeleteAllByFund_Exchange(v_strFund, v_strExchange)
    End Sub

    Public Sub DeletAllByBroker_Exchange(v_strBroker As String, v_strExchange As String) Implements ISDFEquityService.DeletAllByBroker_Exchange
        Dim ta As New dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' Same bulk delete, keyed by broker instead of fund.
        ta.DeleteAllByBroker_Exchange(v_strBroker, v_strExchange)
    End Sub

    Public Function GetEQTBrokerByCPFundExchange(v_strCPCode As String, v_strFundCode As String, v_strExchange As String) As dsSDFEquity.FoEqtBrokerPdfDataTable Implements ISDFEquityService.GetEQTBrokerByCPFundExchange
        Dim ta As New dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' The adapter query takes the fund code first, then the counterparty code, then the
        ' exchange, which differs from this method's parameter order. Keep the mapping when
        ' changing either signature.
        Return ta.GetDataByPKeys(v_strFundCode, v_strCPCode, v_strExchange)
    End Function

    Public Function GetEQTBrokerByFCode(v_strFundCode As String) As dsSDFEquity.FoEqtBrokerPdfDataTable Implements ISDFEquityService.GetEQTBrokerByFCode
        Dim ta As New dsSDFEquityTableAdapters.FoEqtBrokerPdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        Return ta.GetDataByFCode(v_strFundCode)
    End Function


    Public Sub UpdateaaEqtCPExchangeFeeRatePdf(v_DT As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable) Implements ISDFEquityService.UpdateaaEqtCPExchangeFeeRatePdf
        Dim l_ta As New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter
        l_ta.Connection = RiskkCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Setting, l_ta, , v_DT)
        ' Same audit-then-update order as the other fee-rate and broker saves.
        l_ta.Update(v_DT)
    End Sub

    Public Function GetaaEqtCPExchangeFeeRatePdf() As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable Implements ISDFEquityService.GetaaEqtCPExchangeFeeRatePdf
        Dim l_ta As New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter
        l_ta.Connection = RiskkCommon.GetConnection
        Return l_ta.GetData()
    End Function

    Public Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(v_sCPCode As String, v_sExchgCode As String) As dsSDFEquity.aaEqtCPExchangeFeeRatePdfDataTable Implements ISDFEquityService.GetaaEqtCPExchangeFeeRatePdfByCPExchange
        Dim l_ta As New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter
        l_ta.Connection = RiskkCommon.GetConnection
        ' Filters fee rates by both counterparty code and exchange code.
        Return l_ta.GetDataByCPExchange(v_sCPCode, v_sExchgCode)
    End Function

    Public Sub DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(v_sExchange As String) Implements ISDFEquityService.DeleteaaEqtCPExchangeFeeRatePdfAllByExchange
        Dim l_ta As New dsSDFEquityTableAdapters.aaEqtCPExchangeFeeRatePdfTableAdapter
        l_ta.Connection = RiskkCommon.GetConnection
        ' Deletes every fee-rate row for the exchange without an audit call.
        l_ta.DeleteAllByExchange(v_sExchange)
    End Sub

    Public Function GetFavBrokerByUserID(UserID As String) As dsSDFEquity._FoEqtFavBrokerPdfDataTable Implements ISDFEquityService.GetFavBrokerByUserID
        Dim ta As New dsSDFEquityTableAdapters._FoEqtFavBrokerPdfTableAdapter
        Dim DT As New dsSDFEquity._FoEqtFavBrokerPdfDataTable
        ta.Connection = RiskkCommon.GetConnection
        ' The empty table created above is replaced by the query result for this user.
        DT = ta.GetDataByUserID(UserID)
        Return DT
    End Function

    Public Sub UpdateFavBroker(DT As dsSDFEquity._FoEqtFavBrokerPdfDataTable) Implements ISDFEquityService.UpdateFavBroker
        Dim ta As New dsSDFEquityTableAdapters._FoEqtFavBrokerPdfTableAdapter
        ta.Connection = RiskkCommon.GetConnection
        ' Audited under the Enquiry category, where the other saves here use Setting.
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, ta, , DT)
        ta.Update(DT)
    End Sub
End Class
End Namespace
