' Exposes report operations as a WCF service implementing IExcelReportService by creating a new
' ClassReport for each call and forwarding the arguments unchanged. It covers looking up a stored
' procedure's parameters, retrieving report data that can also return a DataTable through the
' optional ByRef argument, and running a named multipurpose action.
Namespace RiskkSvc
Public Class ExcelReportService
    Implements IExcelReportService

    Public Function GetParamList(v_sStoredProcName As String) As SqlClient.SqlParameter() Implements IExcelReportService.GetParamList
        Dim oClassReport As New ClassReport
        Return oClassReport.GetParamList(v_sStoredProcName)
    End Function
    Public Function GetReportData(v_sStoreProcName As String, v_sReportName As String, Optional ByRef ov_DT As DataTable = Nothing, Optional ov_ObjParam() As String = Nothing) As String Implements IExcelReportService.GetReportData
        Dim oClass As New ClassReport
        Return oClass.GetReportData(v_sStoreProcName, v_sReportName, ov_DT, ov_ObjParam)
    End Function
    Public Sub Multipurpose(v_sFunction As String, v_DT As DataTable) Implements IExcelReportService.Multipurpose
        Dim oClass As New ClassReport
        oClass.Multipurpose(v_sFunction, v_DT)
    End Sub

End Class
End Namespace
