' Exposes manual journal transactions and NAV/TWRR history through IAccountingService, and adds GL
' chart entries. Each method builds its own typed table adapter, mostly with a connection from
' RiskkCommon.GetConnection, then runs one query or update, so no state is shared between calls.
' Saving journal rows first recomputes each live row's BCC through ClassAccounting, while GL chart
' creation is handed to ClassAccounting entirely.
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet


Namespace RiskkSvc
Public Class AccountingService

    Implements IAccountingService

    Public Function GetBoDORDAVIOManualJournalTrnByJournalID(v_sJournalID As String) As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable Implements IAccountingService.GetBoDORDAVIOManualJournalTrnByJournalID
        Dim d As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        d.Connection = RiskkCommon.GetConnection()
        GetBoDORDAVIOManualJournalTrnByJournalID = d.GetDataByJournalID(v_sJournalID)
    End Function

    Public Sub UpdateBoDORDAVIOManualJournalTrn(v_DTMJTrn As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable) Implements IAccountingService.UpdateBoDORDAVIOManualJournalTrn
        ' An empty table returns at once, without creating an adapter or touching the database.
        If v_DTMJTrn.Rows.Count > 0 Then
            Dim d As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
            Dim c As New ClassAccounting
            d.Connection = RiskkCommon.GetConnection()

            ' BCC is recomputed by ClassAccounting.MJWeKnowUDont for every row not deleted, so any BCC sent by
            ' the client is overwritten. This must stay ahead of Update, or rows are stored with
            ' the old value.
            For i As Integer = 0 To v_DTMJTrn.Rows.Count - 1
                ' Deleted rows are skipped because reading their fields throws
                ' DeletedRowInaccessibleException, but their deletion still reaches the database
                ' through Update.
                If v_DTMJTrn.Item(i).RowState <> System.Data.DataRowState.Deleted Then
                    v_DTMJTrn.Item(i).BCC = c.MJWeKnowUDont(v_DTMJTrn.Item(i))
                End If
            Next

            ' A single Update call sends inserts, changes and deletes, each according to its row's
            ' RowState.
            d.Update(v_DTMJTrn)
        End If
    End Sub

    Public Function GetBoDORDAVIOManualJournalTrnByAccDate(v_dAccDate As Date) As DsProGenBo.BoDORDAVIOManualJournalTrnDataTable Implements IAccountingService.GetBoDORDAVIOManualJournalTrnByAccDate
        Dim d As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        d.Connection = RiskkCommon.GetConnection()
        GetBoDORDAVIOManualJournalTrnByAccDate = d.GetDataByAccDate(v_dAccDate)
    End Function

    Public Sub ApproveByJournalID(v_sJournalID As String) Implements IAccountingService.ApproveByJournalID
        Dim d As New DsProGenBoTableAdapters.BoDORDAVIOManualJournalTrnTableAdapter
        d.Connection = RiskkCommon.GetConnection
        ' Approval runs as one adapter command keyed by journal ID, without loading any rows
        ' first.
        d.ApproveByJournalID(v_sJournalID)
    End Sub

    Public Function LoadNAVbyValueDate(v_dtValueDate As Date) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable Implements IAccountingService.LoadNAVbyValueDate
        Dim daNAV As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        Dim dtNAV As New DsProGenBo.BoDORDAVIONavTwrrHstDataTable
        ' The query uses the date that RiskkUtility.WorkDay returns for an offset of -1 with "MY",
        ' not the date the caller passed, because the parameter is reassigned here.
        v_dtValueDate = RiskkUtility.WorkDay(v_dtValueDate, -1, "MY")
        LoadNAVbyValueDate = daNAV.GetDataByValueDate(v_dtValueDate)

    End Function

    Public Function LoadNAVDatabyFundCodeValueDate(v_sFundCode As String, v_dtValueDate As Date) As DsProGenBo.BoDORDAVIONavTwrrHstDataTable Implements IAccountingService.LoadNAVDatabyFundCodeValueDate
        Dim daFundData As New DsProGenBoTableAdapters.BoDORDAVIONavTwrrHstTableAdapter
        daFundData.Connection = RiskkCommon.GetConnection()
        ' Unlike LoadNAVbyValueDate, this method queries the fund's date exactly as given.
        LoadNAVDatabyFundCodeValueDate = daFundData.GetDataByFundDate(v_sFundCode, v_dtValueDate)
    End Function

    Public Function AddNewGLChart(v_sGLCode As String, v_bValuationGL As Boolean, v_sProdType As String) As Boolean Implements IAccountingService.AddNewGLChart
        Dim objAcc As New ClassAccounting
        ' The Boolean result is whatever ClassAccounting.AddNewGLChart returns.
        AddNewGLChart = objAcc.AddNewGLChart(v_sGLCode, v_bValuationGL, v_sProdType)
    End Function

End Class
End Namespace
