' Records per-field value history for rows of a named table into aaDORDAVIOGeneralStaticHst, keyed
' by table name, field name, ID code and effective date. GeneralStaticHst takes incoming rows
' whose first column holds the ID and reads which columns are tracked for the table. It compares
' each incoming value with the value the source table currently stores and writes history only for
' new records or changed values. CreateBasicData seeds baseline entries dated 1-1-1900 for every
' existing row of a table, for one column. Both methods stamp entries with G_dtSysNow and the
' caller's WCF identity, so they need an active service security context.
Imports System.ServiceModel
Imports RiskkSvc.dsSDFGeneral
Imports RiskkSvc.dsSDFGeneralTableAdapters


Namespace RiskkSvc
Public Class ClassSDF
    ''' <summary>
    ''' The stored value is read from v_qTable and compared with the incoming one. If the source
    ''' table already holds the new values when this is called, no differences are found and nothing
    ''' is recorded for existing records.
    ''' </summary>
    Public Sub GeneralStaticHst(ByVal v_qTable As String, Optional ByVal v_DT As DataTable = Nothing)
        'v_DT: 0 - qIDCode
        If v_DT Is Nothing OrElse v_DT.Rows.Count = 0 Then Exit Sub

        Dim TAaAAGeneralStaticHstTableAdapter As New aaDORDAVIOGeneralStaticSdfTableAdapter
        Dim DTaAAGeneralStaticHst As New aaDORDAVIOGeneralStaticSdfDataTable

        TAaAAGeneralStaticHstTableAdapter.Connection = RiskkCommon.GetConnection
        ' Returns the tracking configuration rows for the table; each row names one column
        ' (qColumn) and whether it is Active.
        DTaAAGeneralStaticHst = TAaAAGeneralStaticHstTableAdapter.GetDataByqTable(v_qTable)

        If DTaAAGeneralStaticHst.Rows.Count = 0 Then Exit Sub 'Confirm that table name exists in sys_table db

        Dim sSQLQuery As String = ""
        Dim sColumnNameinDB As String = ""
        For i As Integer = 0 To DTaAAGeneralStaticHst.Rows.Count - 1
            If DTaAAGeneralStaticHst(i).Active = True Then
                ' Builds the select list from active rows only; for example, active Rate and Name
                ' with an inactive Code give "Rate,Name".
                If sColumnNameinDB = "" Then sColumnNameinDB = DTaAAGeneralStaticHst(i).qColumn Else sColumnNameinDB = sColumnNameinDB & "," & DTaAAGeneralStaticHst(i).qColumn
            End If
        Next

        If sColumnNameinDB = "" Then Exit Sub 'confirm that field to track has been defined

        'Security table is excluded because GlobalVariable is all fixed value whichever date is 1-1-1900
        For j As Integer = 0 To v_DT.Rows.Count - 1
            With v_DT
                ' Field values of a deleted DataRow cannot be read from its current version, so
                ' such rows are skipped.
                If (v_DT.Rows(j).RowState = DataRowState.Deleted) Then
                    Continue For
                End If

                ' The ID column name is bracket-quoted and the ID value has its single quotes
                ' doubled; only the first returned row is used in the comparison below.
                sSQLQuery = "SELECT " & sColumnNameinDB & " FROM " & v_qTable & " WHERE " & QuoteIdentifier(.Columns(0).ColumnName) & " = '" & .Rows(j)(0).ToString.Replace("'", "''") & "'"

                Dim ds As New DataSet
                Dim clsService As New CommonService
                ds = clsService.RunQuery(sSQLQuery)

                If ds.Tables.Count = 0 Then Continue For 'Continue the current iteration of the For loop without exiting the loop

                If ds.Tables(0).Rows.Count = 0 Then 'Record not found, insert the initial value for effective date that starts from 1-1-1900
                    ' Only tracked columns whose names also appear in v_DT get an entry; tracked
                    ' columns absent from v_DT and untracked columns of v_DT are ignored.
                    For i = 0 To ds.Tables(0).Columns.Count - 1
                        For k = 0 To v_DT.Columns.Count - 1
                            If ds.Tables(0).Columns(i).ColumnName = v_DT.Columns(k).ColumnName Then
                                Dim TAaAAGeneralStaticHstInit As New aaDORDAVIOGeneralStaticHstTableAdapter
                                TAaAAGeneralStaticHstInit.Connection = RiskkCommon.GetConnection
                                TAaAAGeneralStaticHstInit.Insert(CDate("01-01-1900"), v_DT.Rows(j)(0).ToString, v_qTable, v_DT.Columns(k).ColumnName, v_DT.Rows(j)(k).ToString, G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                            End If
                        Next k
                    Next i
                    Continue For
                End If

                For i = 0 To ds.Tables(0).Columns.Count - 1
                    For k = 0 To v_DT.Columns.Count - 1
                        If ds.Tables(0).Columns(i).ColumnName = v_DT.Columns(k).ColumnName Then
                            ' Values are compared as strings. On a match only the inner loop ends
                            ' and the next tracked column is checked, so unchanged fields add no
                            ' history.
                            If ds.Tables(0).Rows(0)(i).ToString = v_DT.Rows(j)(k).ToString Then
                                Exit For
                            End If
                            ' Looks for an entry for this table, field and ID that is already
                            ' dated the current business date, which is formatted as dd-MMM-yyyy
                            ' for the query.
                            sSQLQuery = "SELECT EffectiveDate FROM aaDORDAVIOGeneralStaticHst WHERE TableName = '" & v_qTable.Replace("'", "''") & "' AND FieldName = '" & v_DT.Columns(k).ColumnName.Replace("'", "''") & "' AND IDCode = '" & v_DT.Rows(j)(0).ToString.Replace("'", "''") & "' AND" & " EffectiveDate = '" & GetBoBizDate(0).ToString("dd-MMM-yyyy") & "'"

                            Dim dsN As New DataSet
                            dsN = clsService.RunQuery(sSQLQuery)

                            Dim TAaAAGeneralStaticHst As New aaDORDAVIOGeneralStaticHstTableAdapter
                            TAaAAGeneralStaticHst.Connection = RiskkCommon.GetConnection

                            'Insert to aaDORDAVIOGeneralStaticHst
                            If dsN.Tables(0).Rows.Count > 0 Then
                                Dim DTaAAGeneralStaticHst2 As New aaDORDAVIOGeneralStaticHstDataTable
                                ' A same-day entry is deleted and then re-inserted with the new
                                ' value, so repeated edits on one business date leave a single
                                ' entry for that date instead of stacking them.
                                DTaAAGeneralStaticHst2 = TAaAAGeneralStaticHst.GetDataByDatenIDnTablenField(CDate(dsN.Tables(0).Rows(0)(0).ToString), CStr(v_DT.Rows(j)(0).ToString), CStr(v_qTable), v_DT.Columns(k).ColumnName)
                                DTaAAGeneralStaticHst2(0).Delete()
                                TAaAAGeneralStaticHst.Update(DTaAAGeneralStaticHst2)
                                TAaAAGeneralStaticHst.Insert(GetBoBizDate(0), v_DT.Rows(j)(0).ToString, v_qTable, v_DT.Columns(k).ColumnName, v_DT.Rows(j)(k).ToString, G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                            Else
                                ' With no same-day entry, checks whether this field of this ID has
                                ' any history at all.
                                sSQLQuery = "SELECT EffectiveDate FROM aaDORDAVIOGeneralStaticHst WHERE TableName = '" & v_qTable.Replace("'", "''") & "' AND FieldName = '" & v_DT.Columns(k).ColumnName.Replace("'", "''") & "' AND IDCode = '" & v_DT.Rows(j)(0).ToString.Replace("'", "''") & "'"

                                Dim dsI As New DataSet
                                dsI = clsService.RunQuery(sSQLQuery)
                                ' With earlier history the change is dated the business date; with
                                ' none, the incoming value itself becomes the 1-1-1900 baseline.
                                If dsI.Tables(0).Rows.Count > 0 Then
                                    TAaAAGeneralStaticHst.Insert(GetBoBizDate(0), v_DT.Rows(j)(0).ToString, v_qTable, v_DT.Columns(k).ColumnName, v_DT.Rows(j)(k).ToString, G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                Else 'Insert the initial value for effective date that starts from 1-1-1900
                                    TAaAAGeneralStaticHst.Insert(CDate("01-01-1900"), v_DT.Rows(j)(0).ToString, v_qTable, v_DT.Columns(k).ColumnName, v_DT.Rows(j)(k).ToString, G_dtSysNow, ServiceSecurityContext.Current.PrimaryIdentity.Name)
                                End If
                            End If
                            ' DataTable column names are unique, so once the matching v_DT column
                            ' is handled no further match exists for this tracked column.
                            Exit For
                        End If
                    Next k
                Next i
            End With
        Next j

    End Sub

    Private Shared Function QuoteIdentifier(ByVal v_sName As String) As String
        ' For example, "Rate]X" becomes "[Rate]]X]", so a closing bracket inside the name cannot
        ' end the identifier early.
        Return "[" & v_sName.Replace("]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Seeds one baseline history entry per row of v_qTable for a single column, taking each ID
    ''' from the table's first column.
    ''' </summary>
    Public Sub CreateBasicData(ByVal v_qTable As String, ByVal v_qColumn As String)
        Dim strSQL As String = "SELECT * FROM " & v_qTable
        Dim ds As New DataSet
        Dim oCommonSvc As New CommonService
        Dim iColIndex As Integer = 0
        ds = oCommonSvc.RunQuery(strSQL)
        If Not ds.Tables.Count = 0 Then
            If ds.Tables(0).Rows.Count > 0 Then
                For k As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    ' If v_qColumn is not found, iColIndex stays 0 and the ID itself is stored as
                    ' the value.
                    If ds.Tables(0).Columns(k).ColumnName = v_qColumn Then
                        iColIndex = k
                        Exit For
                    End If
                Next
                Dim taStaticHst As New aaDORDAVIOGeneralStaticHstTableAdapter
                taStaticHst.Connection = RiskkCommon.GetConnection
                Dim dtStaticHst As New aaDORDAVIOGeneralStaticHstDataTable
                ' Rows are only collected in memory here; the single Update call after the loop
                ' writes them all. An empty result adds nothing.
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    Dim drStaticHst As aaDORDAVIOGeneralStaticHstRow = dtStaticHst.NewaaDORDAVIOGeneralStaticHstRow
                    drStaticHst.EffectiveDate = CDate("01-01-1900")
                    drStaticHst.IDCode = ds.Tables(0).Rows(i)(0).ToString
                    drStaticHst.TableName = v_qTable
                    drStaticHst.FieldName = v_qColumn
                    drStaticHst.Value = ds.Tables(0).Rows(i)(iColIndex).ToString
                    drStaticHst.KeyInDate = G_dtSysNow
                    drStaticHst.KeyInBy = ServiceSecurityContext.Current.PrimaryIdentity.Name
                    dtStaticHst.Rows.Add(drStaticHst)
                Next
                taStaticHst.Update(dtStaticHst)
            End If
        End If
    End Sub
End Class
End Namespace
