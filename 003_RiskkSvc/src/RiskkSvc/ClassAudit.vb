Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace RiskkSvc
''' <summary>
''' Writes the audit trail (aaDORDAVIOAuditLog), the process log (BoDORDAVIOProcessLog) and the
''' start/end-of-day exception log (BoAAASEODExcpLog) that the setting and common services read
''' back. A failed write throws, so a caller that audits before it saves does not save.
''' </summary>
Public Class ClassAudit

    Public Enum Category
        Setting
        Wizard
        Enquiry
    End Enum

    ''' <summary>
    ''' One entry for each added, modified or deleted row of DTOLD, so it must run before the
    ''' adapter's Update accepts the changes. The action is INSERT, UPDATE or DELETE from the row
    ''' state unless v_sAction names one; the values are the row's columns (for a modified row only
    ''' the changed ones, as old -> new). Without a table, one entry of v_sAction with the key values.
    ''' The table is named after the adapter.
    ''' </summary>
    Public Shared Sub AuditLog(ByVal v_eCategory As Category, ByVal v_oTableAdapter As Object, Optional ByVal v_sAction As String = "", Optional ByVal DTOLD As DataTable = Nothing, Optional ByVal v_sKey() As String = Nothing)
        Dim l_sTableName As String = Replace(v_oTableAdapter.GetType().Name, "TableAdapter", "")
        Dim l_sAction As String
        If DTOLD Is Nothing Then
            WriteAuditLog(v_sAction, v_sAction & " " & l_sTableName, If(v_sKey Is Nothing, "", String.Join(", ", v_sKey)), v_eCategory.ToString(), l_sTableName)
            Exit Sub
        End If
        For Each l_drRow As DataRow In DTOLD.Rows
            Select Case l_drRow.RowState
                Case DataRowState.Added : l_sAction = "INSERT"
                Case DataRowState.Modified : l_sAction = "UPDATE"
                Case DataRowState.Deleted : l_sAction = "DELETE"
                Case Else : Continue For
            End Select
            If v_sAction <> "" Then l_sAction = v_sAction
            WriteAuditLog(l_sAction, l_sAction & " " & l_sTableName, GetRowValues(l_drRow), v_eCategory.ToString(), l_sTableName)
        Next
    End Sub

    ''' <summary>
    ''' One entry for an SQL statement run as given; the action is its first word.
    ''' </summary>
    Public Shared Sub AuditLog(ByVal v_sSQL As String)
        AuditLog_Manual(UCase(Trim(v_sSQL).Split()(0)), v_sSQL, "", "SQL")
    End Sub

    ''' <summary>
    ''' One entry as given, e.g. ("EXPORT", "Bloomberg AIM EFM Consolidated File", "EFM Consolidated
    ''' File exported.", "EFM"), which the "last export" queries look up by table and query text.
    ''' </summary>
    Public Shared Sub AuditLog_Manual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String)
        WriteAuditLog(v_sActionType, v_sQuery, v_sValue, "Manual", v_sTableName)
    End Sub

    Public Shared Sub AddProcessLog(ByVal v_sSource As String, ByVal v_iType As Integer, ByVal v_sDescription As String, ByVal v_sProcessID As String)
        Dim l_taLog As New dsClSecurityTableAdapters.BoDORDAVIOProcessLogTableAdapter With {.Connection = FendarenCommon.GetConnection()}
        Dim l_dtLog As New dsClSecurity.BoDORDAVIOProcessLogDataTable
        Dim l_drLog As dsClSecurity.BoDORDAVIOProcessLogRow = l_dtLog.NewBoDORDAVIOProcessLogRow
        With l_drLog
            .ProcessDate = RiskkUtility.G_dtSysNow()
            .Source = v_sSource
            .Type = v_iType
            .Description = v_sDescription
            .ProcessID = v_sProcessID
            .ProcessBy = RiskkUtility.GetPrimaryIdentity()
        End With
        l_dtLog.Rows.Add(l_drLog)
        l_taLog.Update(l_dtLog)
    End Sub

    ''' <summary>
    ''' Logs a start/end-of-day exception of step v_sSeqNo; the exception ID is the time it was logged.
    ''' </summary>
    Public Shared Sub AddSODEODExcp(ByVal v_sSeqNo As String, ByVal v_sExcpType As String, ByVal v_sException As String)
        Dim l_taExcp As New dsClSecurityTableAdapters.BoAAASEODExcpLogTableAdapter With {.Connection = FendarenCommon.GetConnection()}
        Dim l_dtNow As Date = RiskkUtility.G_dtSysNow()
        l_taExcp.Insert(l_dtNow.ToString("yyyyMMddHHmmssfff"), v_sSeqNo, v_sExcpType, v_sException, l_dtNow, RiskkUtility.GetPrimaryIdentity())
    End Sub

    Private Shared Sub WriteAuditLog(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValues As String, ByVal v_sCategory As String, ByVal v_sTableName As String)
        Dim l_taAudit As New dsSDFGeneralTableAdapters.aaDORDAVIOAuditLogTableAdapter With {.Connection = FendarenCommon.GetConnection()}
        Dim l_sIPAddress As String = Nothing
        If OperationContext.Current IsNot Nothing AndAlso OperationContext.Current.IncomingMessageProperties.ContainsKey(RemoteEndpointMessageProperty.Name) Then
            l_sIPAddress = RiskkUtility.GetIPAddress()
        End If
        l_taAudit.Insert(RiskkUtility.G_dtSysNow(), v_sActionType, v_sQuery, v_sValues, v_sCategory, v_sTableName, RiskkUtility.GetPrimaryIdentity(), Nothing, l_sIPAddress)
    End Sub

    Private Shared Function GetRowValues(ByVal v_drRow As DataRow) As String
        Dim l_lstValues As New List(Of String)
        For Each l_dcColumn As DataColumn In v_drRow.Table.Columns
            Select Case v_drRow.RowState
                Case DataRowState.Deleted
                    l_lstValues.Add(l_dcColumn.ColumnName & "=" & Convert.ToString(v_drRow(l_dcColumn, DataRowVersion.Original)))
                Case DataRowState.Modified
                    If Not Object.Equals(v_drRow(l_dcColumn, DataRowVersion.Original), v_drRow(l_dcColumn)) Then
                        l_lstValues.Add(l_dcColumn.ColumnName & "=" & Convert.ToString(v_drRow(l_dcColumn, DataRowVersion.Original)) & " -> " & Convert.ToString(v_drRow(l_dcColumn)))
                    End If
                Case Else
                    l_lstValues.Add(l_dcColumn.ColumnName & "=" & Convert.ToString(v_drRow(l_dcColumn)))
            End Select
        Next
        Return String.Join("; ", l_lstValues)
    End Function

End Class
End Namespace
