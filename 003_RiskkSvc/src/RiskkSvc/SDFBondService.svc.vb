' Serves bond reference data as WCF reads and writes over dsSDFBond typed tables, covering
' securities, bond types, inflation index values, rating scales, security ratings, variable
' cashflow rates and rating agencies. Reads are single adapter queries whose result is returned as
' is. Table writes save a client-edited DataTable by its row states, while deletes and single
' inserts take key values and run a dedicated adapter query. Deletes have no table to give the
' audit, so they pass Nothing together with their key values. The view-based security read goes
' through ClassIntegration rather than an adapter.
Imports System.ServiceModel
Imports RiskkSvc.dsSDFBond
Imports RiskkSvc.dsSDFBondTableAdapters

Namespace RiskkSvc
''' <summary>
''' Same pattern as SDFAccountingService: a new adapter per call on FendarenCommon.GetConnection, and
''' each audited write logs before it changes the database.
''' </summary>
Public Class SDFBondService
    Implements ISDFBondService
    ''' <summary>
    ''' An empty table is a no-op, with no connection, audit or Update. A non-empty table is logged
    ''' under the Wizard category, whereas the other audited writes in this file use Setting.
    ''' </summary>
    Public Sub AddBNDSecurity(ByVal DT As dsSDFBond.aaBndSecurityPdfDataTable) Implements ISDFBondService.AddBNDSecurity
        If DT.Count > 0 Then
            Dim myTA As New aaBndSecurityPdfTableAdapter
            myTA.Connection = FendarenCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, myTA, "", DT)
            myTA.Update(DT)
        End If
    End Sub
    Public Function GetBndSecuritys() As dsSDFBond.aaBndSecurityPdfDataTable Implements ISDFBondService.GetBndSecuritys
        Dim myTA As New aaBndSecurityPdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndSecurityPdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetData
        Return myDT
    End Function
    ''' <summary>
    ''' StockCode is handed to the GetDataByBndLink query, and that query decides which column it is
    ''' compared against.
    ''' </summary>
    Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As dsSDFBond.aaBndSecurityPdfDataTable Implements ISDFBondService.GetBndSecurityByStockCode
        Dim myTA As New aaBndSecurityPdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndSecurityPdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByBndLink(StockCode)
        Return myDT
    End Function
    ''' <summary>
    ''' Returns the security-with-type rows for one stock code.
    ''' </summary>
    Public Function GetBndSecurityWithBndType(ByVal v_sStockCode As String) As dsSDFBond.pvaaBndSecurityWithBndTypePdfDataTable Implements ISDFBondService.GetBndSecurityWithBndType
        Dim myTA As New pvaaBndSecurityWithBndTypePdfTableAdapter
        Dim myDT As New dsSDFBond.pvaaBndSecurityWithBndTypePdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDatabyBndStockCode(v_sStockCode)
        Return myDT
    End Function
    ''' <summary>
    ''' Served by ClassIntegration instead of a table adapter, returning the view-based security
    ''' table for the stock code.
    ''' </summary>
    Public Function GetBndSecuritysByStockCodeView(ByVal StockCode As String) As dsSDFBond.viewaaBNDSecuritySDFDataTable Implements ISDFBondService.GetBndSecuritysByStockCodeView
        Return ClassIntegration.GetBndSecuritysByStockCodeView(StockCode)
    End Function
    Public Function GetBndType() As dsSDFBond.aaBndTypePdfDataTable Implements ISDFBondService.GetBndType
        Dim myTA As New aaBndTypePdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndTypePdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetData
        Return myDT
    End Function
    ''' <summary>
    ''' Returns bond type rows, filtered by stock code through GetDataByStockCode.
    ''' </summary>
    Public Function GetBndTerm(ByVal StockCode As String) As dsSDFBond.aaBndTypePdfDataTable Implements ISDFBondService.GetBndTerm
        Dim myTA As New aaBndTypePdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndTypePdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByStockCode(StockCode)
        Return myDT
    End Function
    ''' <summary>
    ''' Inflation index values for one index code between v_dtStart and v_dtEnd; whether the ends
    ''' are inclusive is set by the query.
    ''' </summary>
    Public Function GetSelectedIndexValue(ByVal v_qIndexCode As String,
                                           ByVal v_dtStart As Date,
                                           ByVal v_dtEnd As Date) As dsSDFBond.aaBNDInflationIndexDataTable Implements ISDFBondService.GetSelectedIndexValue
        Dim myDT As New dsSDFBond.aaBNDInflationIndexDataTable
        Dim myTA As New aaBNDInflationIndexTableAdapter
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetIndexValueByIndexCode(v_qIndexCode, v_dtStart, v_dtEnd)
        Return myDT
    End Function
    ''' <summary>
    ''' Saves the inserted, edited and deleted index values by row state; removing a single value by
    ''' key goes through DeleteInflationIndex instead.
    ''' </summary>
    Public Sub UpdateaaBNDInflationIndexPdf(ByVal v_DT As dsSDFBond.aaBNDInflationIndexDataTable) Implements ISDFBondService.UpdateaaBNDInflationIndexPdf
        Dim myTA As New aaBNDInflationIndexTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)
        myTA.Update(v_DT)

    End Sub
    ''' <summary>
    ''' No rows are loaded, so the audit receives Nothing for the table plus the index code and
    ''' history date as keys. The Date becomes text through VB's implicit conversion, which follows
    ''' the current culture.
    ''' </summary>
    Public Sub DeleteInflationIndex(ByVal v_sIndex As String, ByVal v_dthistdate As Date) Implements ISDFBondService.DeleteInflationIndex
        Dim myTA As New aaBNDInflationIndexTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "DELETE", Nothing, New String() {v_sIndex, v_dthistdate})

        ' Removes by index code and history date in one query rather than through Update, so no
        ' row state is involved.
        myTA.DeleteInflationIndexByIndexCodeAndHistDate(v_sIndex, v_dthistdate)
    End Sub
    Public Function GetBndRating() As dsSDFBond.FoBndRatingPdfDataTable Implements ISDFBondService.GetBndRating
        Dim myTA As New FoBndRatingPdfTableAdapter
        Dim myDT As New dsSDFBond.FoBndRatingPdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetData
        Return myDT
    End Function
    ''' <summary>
    ''' Ratings for one agency at one rank; the Double rank goes to the query without rounding.
    ''' </summary>
    Public Function GetBNDRatingByRankAgency(ByVal v_sAgency As String, ByVal v_iRank As Double) As dsSDFBond.aaBndRatingPdfDataTable Implements ISDFBondService.GetBNDRatingByRankAgency
        Dim myTA As New aaBndRatingPdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndRatingPdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByqRankAgency(v_sAgency, v_iRank)
        Return myDT
    End Function
    Public Sub UpdateaaBndRatingPdf(ByVal v_DT As dsSDFBond.aaBndRatingPdfDataTable) Implements ISDFBondService.UpdateaaBndRatingPdf
        Dim myTA As New aaBndRatingPdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)

        myTA.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Audited like DeleteInflationIndex, with the agency and the Double rank converted to strings
    ''' for the key array before the single delete query runs.
    ''' </summary>
    Public Sub DeleteBNDRatingByAgencyRank(ByVal v_Agency As String, ByVal v_iRank As Double) Implements ISDFBondService.DeleteBNDRatingByAgencyRank
        Dim myTA As New aaBndRatingPdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "DELETE", Nothing, New String() {v_Agency, v_iRank})

        myTA.DeleteDataByAgencyRank(v_Agency, v_iRank)
    End Sub
    Public Function GetBNDRatingByRank(ByVal v_iRank As Double) As dsSDFBond.aaBndRatingPdfDataTable Implements ISDFBondService.GetBNDRatingByRank
        Dim myTA As New aaBndRatingPdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndRatingPdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetDataByRank(v_iRank)
        Return myDT
    End Function
    ''' <summary>
    ''' The query takes the history date first and then the stock code, the reverse of this method's
    ''' parameter order.
    ''' </summary>
    Public Function GetBNDCashflowRate(ByVal v_sStock As String, ByVal v_dtHistDate As Date) As dsSDFBond.aaBNDVariableRateSdfDataTable Implements ISDFBondService.GetBNDCashflowRate
        Dim myTA As New aaBNDVariableRateSdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection
        Dim myDT As New dsSDFBond.aaBNDVariableRateSdfDataTable
        myDT = myTA.GetDataByHistDateStock(v_dtHistDate, v_sStock)
        Return myDT
    End Function
    ''' <summary>
    ''' Writes back the variable rate table as the client changed it, each row by its RowState,
    ''' after the audit entry.
    ''' </summary>
    Public Sub UpdateBNDCashflowRateDT(ByVal v_DT As dsSDFBond.aaBNDVariableRateSdfDataTable) Implements ISDFBondService.UpdateBNDCashflowRateDT
        Dim myTA As New aaBNDVariableRateSdfTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)
        myTA.Update(v_DT)

    End Sub
    ''' <summary>
    ''' Which rating counts as latest for the stock and agency is decided by the query.
    ''' </summary>
    Public Function GetLatestDateRatingByStockCodeNAgency(ByVal v_qStockCode As String, ByVal v_Agency As String) As dsSDFBond.aaBNDSecurityRatingPDFDataTable Implements ISDFBondService.GetLatestDateRatingByStockCodeNAgency
        Dim myTA As New aaBNDSecurityRatingPDFTableAdapter
        Dim myDT As New dsSDFBond.aaBNDSecurityRatingPDFDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetLatestDateRatingByStockCodeNAgency(v_qStockCode, v_Agency)
        Return myDT
    End Function
    Public Function GetSecurityRatingByAgencyByStock(ByVal v_Agency As String, ByVal v_qStockCode As String) As dsSDFBond.aaBNDSecurityRatingPDFDataTable Implements ISDFBondService.GetSecurityRatingByAgencyByStock
        Dim myTA As New aaBNDSecurityRatingPDFTableAdapter
        Dim myDT As New dsSDFBond.aaBNDSecurityRatingPDFDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetSecurityRatingByAgencyByStock(v_Agency, v_qStockCode)
        Return myDT
    End Function
    ''' <summary>
    ''' Saves client edits to security ratings by row state; InsertaaBNDSecurityRatingPDF below
    ''' writes a single row directly instead.
    ''' </summary>
    Public Sub UpdateaaBNDSecurityRatingPDF(ByVal v_DT As dsSDFBond.aaBNDSecurityRatingPDFDataTable) Implements ISDFBondService.UpdateaaBNDSecurityRatingPDF
        Dim myTA As New aaBNDSecurityRatingPDFTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "", v_DT)

        myTA.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Adds the agency for every security in one adapter query, with no audit call. The key-in user
    ''' stored is the WCF caller's identity, and v_KeyInBy is accepted but not used.
    ''' </summary>
    Public Sub InsertAgencyForAllSecurity(ByVal v_Agency As String, ByVal v_KeyInDate As DateTime, ByVal v_KeyInBy As String) Implements ISDFBondService.InsertAgencyForAllSecurity
        Dim myTA As New aaBNDSecurityRatingPDFTableAdapter
        myTA.Connection = FendarenCommon.GetConnection
        myTA.InsertAgencyForAllSecurity(v_Agency, v_KeyInDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Sub
    ''' <summary>
    ''' Inserts one rating row directly rather than via Update. As in InsertAgencyForAllSecurity,
    ''' the caller's identity replaces v_KeyInBy and no audit call is made.
    ''' </summary>
    Public Sub InsertaaBNDSecurityRatingPDF(ByVal v_HistoryDate As Date, ByVal v_qStockCode As String, ByVal v_Agency As String, ByVal v_qRank As Double, ByVal v_Rating As String, ByVal v_KeyInDate As Date, ByVal v_KeyInBy As String) Implements ISDFBondService.InsertaaBNDSecurityRatingPDF
        Dim myTA As New aaBNDSecurityRatingPDFTableAdapter
        myTA.Connection = FendarenCommon.GetConnection
        myTA.Insert(v_HistoryDate, v_qStockCode, v_Agency, v_qRank, v_Rating, v_KeyInDate, ServiceSecurityContext.Current.PrimaryIdentity.Name)
    End Sub
    ''' <summary>
    ''' Removes every security rating for the agency in one query, audited first with only the
    ''' agency as key.
    ''' </summary>
    Public Sub DeleteSecurityRatingByAgency(ByVal v_Agency As String) Implements ISDFBondService.DeleteSecurityRatingByAgency
        Dim myTA As New aaBNDSecurityRatingPDFTableAdapter
        myTA.Connection = FendarenCommon.GetConnection

        ClassAudit.AuditLog(ClassAudit.Category.Setting, myTA, "DELETE", Nothing, New String() {v_Agency})
        myTA.DeleteSecurityRatingByAgency(v_Agency)
    End Sub
    ''' <summary>
    ''' Returns the rating agencies from the adapter's GetAllAgency query.
    ''' </summary>
    Public Function GetAllAgency() As dsSDFBond.aaBndRatingAgencySdfDataTable Implements ISDFBondService.GetAllAgency
        Dim myTA As New aaBndRatingAgencySdfTableAdapter
        Dim myDT As New dsSDFBond.aaBndRatingAgencySdfDataTable
        myTA.Connection = FendarenCommon.GetConnection
        myDT = myTA.GetAllAgency()
        Return myDT
    End Function
End Class
End Namespace
