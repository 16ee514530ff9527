' Loads this class's start-up state: two per-company settings read for g_CompanyID and a fixed
' process name, plus a Win32 import for finding which process owns a window.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.Spreadsheet
Imports ValmeLor
Imports System.Transactions

Namespace RiskkSvc
Partial Public Class ClassSODEOD

    ''' <summary>
    ''' The Win32 call returns the window's thread ID and writes the owning process ID into
    ''' lpdwProcessId.
    ''' </summary>
    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    Public iBarRow As Integer

    Private iTwrrProgress As Integer
    Private sTwrrProcess As String
    Private iTwrrBarRow As Integer
    Public Sub New()
        Me.bAutoCapInjWith = FendarenUtility.GetSetting(g_CompanyID, "AutoCapInjWith") 'To get setting
        sTwrrProcess = "SODEOD"
        ' The stored setting is converted with CBool, so it must hold a value that converts to
        ' Boolean.
        bOverwriteExchgRate = CBool(FendarenUtility.GetSetting(g_CompanyID, "OverwriteERate"))
    End Sub


End Class
End Namespace
