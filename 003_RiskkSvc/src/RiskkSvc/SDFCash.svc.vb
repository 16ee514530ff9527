' Serves counterparty, security, cash-type and counterparty-group tables from the dsSDFCash typed
' dataset as the operations of ISDFCashService. Every method builds a new table adapter and sets
' its Connection from FendarenCommon.GetConnection. It then either runs one adapter query and
' returns the resulting typed table, or writes a table the caller edited back to the database. The
' table-based write methods call ClassAudit.AuditLog before Update, so the audit call sees the
' pending changes before they are saved. The class keeps no fields, so calls share no state and
' may come in any order.
Imports System.ServiceModel
Imports System.Data.SqlClient

Namespace RiskkSvc
Public Class SDFCashService
    Implements ISDFCashService

    ''' <summary>
    ''' Writes back whatever inserts, edits and deletes the caller made in v_DT. The row states in
    ''' the table, not this method, decide which commands Update issues.
    ''' </summary>
    Public Sub UpdateCshCounterParty(v_DT As dsSDFCash.aaCshCounterPartyPdfDataTable) Implements ISDFCashService.UpdateCshCounterParty
        Dim tasv As New dsSDFCashTableAdapters.aaCshCounterPartyPdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        ' Audit runs before Update because a successful Update accepts the changes, and after that
        ' the rows no longer show as added, modified or deleted.
        ClassAudit.AuditLog(ClassAudit.Category.Wizard, tasv, , v_DT)
        tasv.Update(v_DT)
    End Sub
    ''' <summary>
    ''' Inserts one counterparty row directly through the adapter's Insert command. Unlike the
    ''' table-based update methods, it makes no audit call.
    ''' </summary>
    Public Sub InsertCshCounterParty(qCPCode As String, qCshCPType As Int16, CshCP As String, qIssuerCode As String, _
                                         Rating As Integer, BNMAcc As String) Implements ISDFCashService.InsertCshCounterParty
        Dim tasv As New dsSDFCashTableAdapters.aaCshCounterPartyPdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection

        ' The last two arguments are filled here rather than by the caller: the server's local
        ' time from Now and the caller's identity name from the service security context.
        tasv.Insert(qCPCode, qCshCPType, CshCP, qIssuerCode, Rating, BNMAcc, Now, ServiceSecurityContext.Current.PrimaryIdentity.Name)

    End Sub
    Public Function GetCshCounterParty(CPCode As String) As dsSDFCash.aaCshCounterPartyPdfDataTable Implements ISDFCashService.GetCshCounterParty
        Dim tasv As New dsSDFCashTableAdapters.aaCshCounterPartyPdfTableAdapter
        Dim ds As New dsSDFCash.aaCshCounterPartyPdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetDataByCPCode(CPCode)
        Return ds
    End Function
    Public Function GetCshCounterPartyAll() As dsSDFCash.aaCshCounterPartyPdfDataTable Implements ISDFCashService.GetCshCounterPartyAll
        Dim tasv As New dsSDFCashTableAdapters.aaCshCounterPartyPdfTableAdapter
        Dim ds As New dsSDFCash.aaCshCounterPartyPdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData()
        Return ds
    End Function
    Public Function GetCshCPLookUp(v_sCPCode As String) As dsSDFCash.paaCshCounterPartyPdfLookUpDataTable Implements ISDFCashService.GetCshCPLookUp
        Dim tasv As New dsSDFCashTableAdapters.paaCshCounterPartyPdfLookUpTableAdapter
        Dim ds As New dsSDFCash.paaCshCounterPartyPdfLookUpDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' The first argument is the LookUpCount setting for g_CompanyID, passed as read, so this
        ' value comes from configuration rather than from the caller.
        ds = tasv.GetData(FendarenUtility.GetSetting(g_CompanyID, "LookUpCount"), v_sCPCode)
        Return ds
    End Function
    Public Function GetCshCPList() As dsSDFCash.paaCshCounterPartyPdfListDataTable Implements ISDFCashService.GetCshCPList
        Dim tasv As New dsSDFCashTableAdapters.paaCshCounterPartyPdfListTableAdapter
        Dim ds As New dsSDFCash.paaCshCounterPartyPdfListDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData()
        Return ds
    End Function
    Public Function GetCshSecurityDataByStock(StockCode As String) As dsSDFCash.pvaaCshSecurityPdfSelectDataTable Implements ISDFCashService.GetCshSecurityDataByStock
        Dim tasv As New dsSDFCashTableAdapters.pvaaCshSecurityPdfSelectTableAdapter
        Dim ds As New dsSDFCash.pvaaCshSecurityPdfSelectDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' This reads the pvaaCshSecurityPdfSelect table by stock code. GetCshSecurityByStockCode
        ' below reads aaCshSecurityPdf instead.
        ds = tasv.GetDataByStockCode(StockCode)
        Return ds
    End Function
    Public Sub UpdateCSHSecurity(DT As dsSDFCash.aaCshSecurityPdfDataTable) Implements ISDFCashService.UpdateCSHSecurity

        ' An empty table returns at once, with no audit entry and no database call. The other
        ' update methods in this class audit and call Update even when the table has no rows.
        If DT.Rows.Count > 0 Then
            Dim tasv As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
            tasv.Connection = FendarenCommon.GetConnection
            ClassAudit.AuditLog(ClassAudit.Category.Wizard, tasv, , DT)
            tasv.Update(DT)
        End If

    End Sub
    Public Function GetCshSecuritys() As dsSDFCash.aaCshSecurityPdfDataTable Implements ISDFCashService.GetCshSecuritys
        Dim tasv As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
        Dim ds As New dsSDFCash.aaCshSecurityPdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData()
        Return ds
    End Function
    Public Function GetCshSecurityByStockCode(StockCode As String) As dsSDFCash.aaCshSecurityPdfDataTable Implements ISDFCashService.GetCshSecurityByStockCode
        Dim tasv As New dsSDFCashTableAdapters.aaCshSecurityPdfTableAdapter
        Dim ds As New dsSDFCash.aaCshSecurityPdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' The StockCode argument is handed to GetDataByCshLink, not to a stock-code query, so what
        ' matches depends on that query's filter.
        ds = tasv.GetDataByCshLink(StockCode)
        Return ds
    End Function

    Public Function GetCashType() As dsSDFCash.aaCshTypeSdfDataTable Implements ISDFCashService.GetCashType
        Dim tasv As New dsSDFCashTableAdapters.aaCshTypeSdfTableAdapter
        Dim ds As New dsSDFCash.aaCshTypeSdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData()
        Return ds
    End Function

    Public Function getCshTypeByPrefix(v_sCshType As String) As dsSDFCash.paaCshTypeSdfListDataTable Implements ISDFCashService.getCshTypeByPrefix
        Dim tasv As New dsSDFCashTableAdapters.paaCshTypeSdfListTableAdapter
        Dim ds As New dsSDFCash.paaCshTypeSdfListDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ' The LookUpCount setting is passed alongside the prefix text, the same way GetCshCPLookUp
        ' passes it.
        ds = tasv.getCshTypeByPrefix(FendarenUtility.GetSetting(g_CompanyID, "LookUpCount"), v_sCshType)
        Return ds
    End Function

    Public Function getAllCshType() As dsSDFCash.paaCshTypeSdfListDataTable Implements ISDFCashService.getAllCshType
        Dim tasv As New dsSDFCashTableAdapters.paaCshTypeSdfListTableAdapter
        Dim ds As New dsSDFCash.paaCshTypeSdfListDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.getAllCshType
        Return ds
    End Function
    Public Function GetCshCPType() As dsSDFCash.aaCshCounterPartyTypePdfDataTable Implements ISDFCashService.GetCshCPType
        Dim tasv As New dsSDFCashTableAdapters.aaCshCounterPartyTypePdfTableAdapter
        Dim ds As New dsSDFCash.aaCshCounterPartyTypePdfDataTable
        tasv.Connection = FendarenCommon.GetConnection
        ds = tasv.GetData
        Return ds
    End Function
    Public Function GetFoCshCPGroupPdfByCPGroup(CshGroup As String) As dsSDFCash.FoCshCPGroupPdfDataTable Implements ISDFCashService.GetFoCshCPGroupPdfByCPGroup
        Dim tasv As New dsSDFCashTableAdapters.FoCshCPGroupPdfTableAdapter
        Dim ds As New dsSDFCash.FoCshCPGroupPdfDataTable
        tasv.Connection = FendarenCommon.GetConnection

        ' CshGroup is the only filter, so the result holds just the rows of that one counterparty
        ' group.
        ds = tasv.GetDataByCshCPGroup(CshGroup)
        Return ds
    End Function
    ''' <summary>
    ''' Uses the same save path as UpdateCshCounterParty: audit first, then Update, with row states
    ''' choosing the commands.
    ''' </summary>
    Public Sub UpdateFoCshCPGroupPdfByCPGroup(DT As dsSDFCash.FoCshCPGroupPdfDataTable) Implements ISDFCashService.UpdateFoCshCPGroupPdfByCPGroup
        Dim tasv As New dsSDFCashTableAdapters.FoCshCPGroupPdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        ClassAudit.AuditLog(ClassAudit.Category.Wizard, tasv, , DT)
        tasv.Update(DT)
    End Sub

    Public Function GetCashValidCounterGroupByID(CPGroup As String) As dsSDFCash.FoCshValidCPGroupPdfDataTable Implements ISDFCashService.GetCashValidCounterGroupByID
        Dim tasv As New dsSDFCashTableAdapters.FoCshValidCPGroupPdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCash.FoCshValidCPGroupPdfDataTable
        ds = tasv.GetDataByID(CPGroup)
        Return ds
    End Function

    Public Function GetCashValidCounterGroup() As dsSDFCash.FoCshValidCPGroupPdfDataTable Implements ISDFCashService.GetCashValidCounterGroup
        Dim tasv As New dsSDFCashTableAdapters.FoCshValidCPGroupPdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        Dim ds As New dsSDFCash.FoCshValidCPGroupPdfDataTable
        ' Fills a table created here instead of calling GetData, so the returned table is this
        ' instance. GetCashValidCounterGroupByID reads the same table filtered by group.
        tasv.Fill(ds)
        Return ds

    End Function

    Public Sub UpdateCashValidCounterGroup(DT As dsSDFCash.FoCshValidCPGroupPdfDataTable) Implements ISDFCashService.UpdateCashValidCounterGroup
        Dim tasv As New dsSDFCashTableAdapters.FoCshValidCPGroupPdfTableAdapter
        tasv.Connection = FendarenCommon.GetConnection
        ' Audit comes before Update here too, so an entry is made even if v_DT holds no changes.
        ClassAudit.AuditLog(ClassAudit.Category.Wizard, tasv, , DT)
        tasv.Update(DT)
    End Sub

End Class
End Namespace
