' Provides read-only lookups of auto-wizard definitions: the tree, a wizard record, its groups,
' fields by group or by wizard, and the options of a field. Each call creates its own table
' adapter, attaches RiskkCommon.GetConnection and returns the queried typed table. Callers narrow
' down by passing a wizard ID, group ID or field ID into the matching call. Nothing is saved or
' cached.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.Data.DataTable

Namespace RiskkSvc
Public Class AutoWizardService
    Implements IAutoWizardService

    Public Function GetAutoWizardTree() As dsClAutoWizard._AutoWizardTreeDataTable Implements IAutoWizardService.GetAutoWizardTree
        Dim oDA As New dsClAutoWizardTableAdapters._AutoWizardTreeTableAdapter
        Dim oDT As New dsClAutoWizard._AutoWizardTreeDataTable

        oDA.Connection = RiskkCommon.GetConnection
        ' Fill loads the whole tree into the new table with no filter, unlike the other methods,
        ' which return a fresh table from a GetDataBy query.
        oDA.Fill(oDT)

        Return oDT
    End Function

    Public Function GetGroups(ByVal AutoWizardID As String) As dsClAutoWizard._AutoWizardGroupDataTable Implements IAutoWizardService.GetGroups
        Dim oDA As New dsClAutoWizardTableAdapters._AutoWizardGroupTableAdapter
        Dim oDT As New dsClAutoWizard._AutoWizardGroupDataTable

        oDA.Connection = RiskkCommon.GetConnection
        Return oDA.GetDataByAutoWizardID(AutoWizardID)
    End Function

    ''' <summary>
    ''' Group and field IDs are Integers while wizard IDs are Strings, so the two kinds of key are
    ''' not interchangeable between calls.
    ''' </summary>
    Public Function GetFieldByGroup(ByVal GroupID As Integer) As dsClAutoWizard._AutoWizardFieldDataTable Implements IAutoWizardService.GetFieldByGroup
        Dim oDA As New dsClAutoWizardTableAdapters._AutoWizardFieldTableAdapter
        Dim oDT As New dsClAutoWizard._AutoWizardFieldDataTable

        oDA.Connection = RiskkCommon.GetConnection
        Return oDA.GetDataByGroupID(GroupID)
    End Function

    Public Function GetFieldByAutoWizardID(ByVal AutoWizardID As String) As dsClAutoWizard._AutoWizardFieldDataTable Implements IAutoWizardService.GetFieldByAutoWizardID
        Dim oDA As New dsClAutoWizardTableAdapters._AutoWizardFieldTableAdapter
        Dim oDT As New dsClAutoWizard._AutoWizardFieldDataTable

        oDA.Connection = RiskkCommon.GetConnection
        Return oDA.GetDataByAutoWizardID(AutoWizardID)
    End Function

    Public Function GetAutoWizardByID(ByVal AutoWizardID As String) As dsClAutoWizard._AutoWizardDataTable Implements IAutoWizardService.GetAutoWizardByID
        Dim oDA As New dsClAutoWizardTableAdapters._AutoWizardTableAdapter
        Dim oDT As New dsClAutoWizard._AutoWizardDataTable

        oDA.Connection = RiskkCommon.GetConnection
        Return oDA.GetDataByID(AutoWizardID)
    End Function

    Public Function GetOptionByFieldID(ByVal FieldID As Integer) As dsClAutoWizard._AutoWizardOptionDataTable Implements IAutoWizardService.GetOptionByFieldID
        Dim oDA As New dsClAutoWizardTableAdapters._AutoWizardOptionTableAdapter
        Dim oDT As New dsClAutoWizard._AutoWizardOptionDataTable

        oDA.Connection = RiskkCommon.GetConnection
        Return oDA.GetDataByFieldID(FieldID)
    End Function
End Class
End Namespace
