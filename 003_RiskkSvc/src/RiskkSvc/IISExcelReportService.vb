' Creates the IIS-activated WCF host for ExcelReportService and lets IISConfiguration add its
' IExcelReportService endpoint, metadata, credentials and throttling.
Imports System.ServiceModel
Imports System.ServiceModel.Activation


Namespace RiskkSvc

Public Class IISExcelReportService
    Inherits ServiceHostFactory

    Dim excelReportServiceHost As ServiceHost

    Public Overrides Function CreateServiceHost(ByVal constructorString As String, ByVal baseAddresses As System.Uri()) As System.ServiceModel.ServiceHostBase
        Dim IISConfig As New IISConfiguration
        ' Only the first base address is used, so an empty array throws here, and
        ' constructorString is ignored.
        excelReportServiceHost = New ServiceHost(GetType(ExcelReportService), baseAddresses(0))
        IISConfig.SetServiceHostSetting(excelReportServiceHost, GetType(IExcelReportService), baseAddresses(0).ToString)
        Return excelReportServiceHost
    End Function
End Class
End Namespace
