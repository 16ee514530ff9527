' Reads and saves rows of the property tables in the typed dataset dsProProFo for the
' IRadarPropertyService contract. Every method builds a fresh table adapter and points it at the
' connection from RiskkCommon.GetConnection. It then either fills a new typed DataTable through
' one of the adapter's query methods or writes a caller's edited DataTable back with Update. No
' fields are held, so calls share no state and need no fixed order; the usual round trip is to
' fetch a table, edit its rows, and pass the same table to the matching Update method.
Namespace RiskkSvc
''' <summary>
''' Holds no fields; each member creates and owns its adapter only for the length of one call.
''' </summary>
Public Class RadarPropertyService
    Implements Global.RiskkSvc.IRadarPropertyService

#Region "RiskkDB"
    ''' <summary>
    ''' A fund with no holdings yields an empty table, not Nothing, because GetData always creates
    ''' and fills a new table.
    ''' </summary>
    Public Function GetCurrentHoldPropertyByFund(ByVal v_sFundCode As String) As dsProProFo.BoDORDAVIOPositionMstHst_CurrentHoldPropertyDataTable Implements IRadarPropertyService.GetCurrentHoldPropertyByFund
        Dim daBoDORDAVIOPositionMstHst_CurrentHoldProperty As New dsProProFoTableAdapters.BoDORDAVIOPositionMstHst_CurrentHoldPropertyTableAdapter
        ' The adapter's default connection is replaced before the query, so the query runs against
        ' whatever database RiskkCommon.GetConnection returns.
        daBoDORDAVIOPositionMstHst_CurrentHoldProperty.Connection = RiskkCommon.GetConnection()
        Return daBoDORDAVIOPositionMstHst_CurrentHoldProperty.GetData(v_sFundCode)
    End Function


    Public Sub Update_aaProSecurityPdf(DT As dsProProFo.aaProSecurityPdfDataTable) Implements IRadarPropertyService.Update_aaProSecurityPdf
        Dim da As New dsProProFoTableAdapters.aaProSecurityPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        ' The audit call comes before Update because a successful Update normally accepts the
        ' changes and resets every row to Unchanged. After that, the table would no longer show
        ' which rows were added, modified or deleted.
        ClassAudit.AuditLog(ClassAudit.Category.Enquiry, da, "", DT, Nothing)
        ' Update issues one insert, update or delete per row according to its RowState and skips
        ' Unchanged rows, so an untouched table writes nothing.
        da.Update(DT)
    End Sub
    ''' <summary>
    ''' Limits aaProSecurityPdf to one stock code; GetaaProSecurityPdf below returns every row.
    ''' </summary>
    Public Function GetaaProSecurityPdfByStockCode(v_sStockCode As String) As dsProProFo.aaProSecurityPdfDataTable Implements IRadarPropertyService.GetaaProSecurityPdfByStockCode
        Dim da As New dsProProFoTableAdapters.aaProSecurityPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByCode(v_sStockCode)
    End Function
    Public Function GetaaProSecurityPdf() As dsProProFo.aaProSecurityPdfDataTable Implements IRadarPropertyService.GetaaProSecurityPdf
        Dim da As New dsProProFoTableAdapters.aaProSecurityPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetData
    End Function

    ''' <summary>
    ''' Unlike the security update, this writes no audit entry before saving.
    ''' </summary>
    Public Sub Update_aaProParcelPdf(DT As dsProProFo.aaProParcelPdfDataTable) Implements IRadarPropertyService.Update_aaProParcelPdf
        Dim da As New dsProProFoTableAdapters.aaProParcelPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.Update(DT)
    End Sub
    ''' <summary>
    ''' Despite "Sdf" in the name, this reads aaProParcelPdf filtered by stock code; the next method
    ''' also filters by parcel code.
    ''' </summary>
    Public Function GetaaProParcelSdfByStockCode(v_sStockCode As String) As dsProProFo.aaProParcelPdfDataTable Implements IRadarPropertyService.GetaaProParcelSdfByStockCode
        Dim da As New dsProProFoTableAdapters.aaProParcelPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByStockCode(v_sStockCode)
    End Function
    Public Function GetaaProParcelSdfByStockCode_ParcelCode(v_sStockCode As String, v_sParcelCode As String) As dsProProFo.aaProParcelPdfDataTable Implements IRadarPropertyService.GetaaProParcelSdfByStockCode_ParcelCode
        Dim da As New dsProProFoTableAdapters.aaProParcelPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByStockCode_ParcelCode(v_sStockCode, v_sParcelCode)
    End Function


    Public Sub Update_aaProExpensesPdf(DT As dsProProFo.aaProExpensesPdfDataTable) Implements IRadarPropertyService.Update_aaProExpensesPdf
        Dim da As New dsProProFoTableAdapters.aaProExpensesPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.Update(DT)
    End Sub
    ''' <summary>
    ''' The three expense readers filter on progressively more keys: fund, then fund and stock, then
    ''' fund, stock and expense code.
    ''' </summary>
    Public Function GetaaProExpensesPdfByFundCode(v_sFundCode As String) As dsProProFo.aaProExpensesPdfDataTable Implements IRadarPropertyService.GetaaProExpensesPdfByFundCode
        Dim da As New dsProProFoTableAdapters.aaProExpensesPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByFundCode(v_sFundCode)
    End Function
    Public Function GetaaProExpensesPdfByFundCode_StockCode(v_sFundCode As String, v_sStockCode As String) As dsProProFo.aaProExpensesPdfDataTable Implements IRadarPropertyService.GetaaProExpensesPdfByFundCode_StockCode
        Dim da As New dsProProFoTableAdapters.aaProExpensesPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByFundCode_StockCode(v_sFundCode, v_sStockCode)
    End Function
    Public Function GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode(v_sFundCode As String, v_sStockCode As String, v_sExpenseCode As String) As dsProProFo.aaProExpensesPdfDataTable Implements IRadarPropertyService.GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode
        Dim da As New dsProProFoTableAdapters.aaProExpensesPdfTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByFundCode_StockCode_ExpenseCode(v_sFundCode, v_sStockCode, v_sExpenseCode)
    End Function


    ''' <summary>
    ''' DT must be the BoProValuationHst typed table, since its row changes map onto this adapter's
    ''' commands.
    ''' </summary>
    Public Sub Update_BoProValuationHst(DT As dsProProFo.BoProValuationHstDataTable) Implements IRadarPropertyService.Update_BoProValuationHst
        Dim da As New dsProProFoTableAdapters.BoProValuationHstTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.Update(DT)
    End Sub
    ''' <summary>
    ''' Loads every stored valuation row without a filter; the by-code readers below return fewer
    ''' rows.
    ''' </summary>
    Public Function GetBoProValuationHst() As dsProProFo.BoProValuationHstDataTable Implements IRadarPropertyService.GetBoProValuationHst
        Dim da As New dsProProFoTableAdapters.BoProValuationHstTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetData
    End Function
    Public Function GetBoProValuationHstByCode(v_sStockCode As String) As dsProProFo.BoProValuationHstDataTable Implements IRadarPropertyService.GetBoProValuationHstByCode
        Dim da As New dsProProFoTableAdapters.BoProValuationHstTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByCode(v_sStockCode)
    End Function
    ''' <summary>
    ''' The Date is passed exactly as given, so any time part goes to the adapter's query unchanged.
    ''' </summary>
    Public Function GetBoProValuationHstByCode_ValueDate(v_sStockCode As String, v_dtValueDate As Date) As dsProProFo.BoProValuationHstDataTable Implements IRadarPropertyService.GetBoProValuationHstByCode_ValueDate
        Dim da As New dsProProFoTableAdapters.BoProValuationHstTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByCode_ValueDate(v_sStockCode, v_dtValueDate)
    End Function

    ''' <summary>
    ''' Saves expense payment rows, which the two readers below read back by transaction ID or by
    ''' stock code.
    ''' </summary>
    Public Sub Update_BoProExpPaymentTrn(DT As dsProProFo.BoProExpPaymentTrnDataTable) Implements IRadarPropertyService.Update_BoProExpPaymentTrn
        Dim da As New dsProProFoTableAdapters.BoProExpPaymentTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        da.Update(DT)
    End Sub
    Public Function GetBoProExpPaymentTrnByTrxID(v_sTrxID As String) As dsProProFo.BoProExpPaymentTrnDataTable Implements IRadarPropertyService.GetBoProExpPaymentTrnByTrxID
        Dim da As New dsProProFoTableAdapters.BoProExpPaymentTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByTrxID(v_sTrxID)
    End Function
    ''' <summary>
    ''' Each call returns a new table, so edits made to one result do not change another.
    ''' </summary>
    Public Function GetBoProExpPaymentTrnByStockCode(v_sStockCode As String) As dsProProFo.BoProExpPaymentTrnDataTable Implements IRadarPropertyService.GetBoProExpPaymentTrnByStockCode
        Dim da As New dsProProFoTableAdapters.BoProExpPaymentTrnTableAdapter
        da.Connection = RiskkCommon.GetConnection()
        Return da.GetDataByStockCode(v_sStockCode)
    End Function

#End Region

End Class
End Namespace
