' Holds process-wide values: a far-future default date, an ID read from the settings table,
' country alert lists, a connection string and date and culture constants. It also keeps a shared
' FIX client that InitialFixService must create before use.
Imports ValmeLor
Imports OmgeoAdapter
Imports System.ServiceModel
Imports ValmeLor.ClassCommonLib

Namespace RiskkSvc

Module MdlGlobalVariable
    Public g_dtDefaultDate As Date = ValmeLor.ClassCommonLib.ConvertStrToDate("01-Jan-3000 00:00:00")
    ''' <summary>
    ''' Evaluated once, on first use of the module; a failed settings read here surfaces as a
    ''' TypeInitializationException.
    ''' </summary>
    Public g_CompanyID As String = RiskkUtility.GetDesc("S_Value", "_Setting",
                                           "S_Name", "GlobalID", "").ToString.Trim
    Public g_AlertCoutryCodes As List(Of OmgeoAdapter.CountryCode) = Nothing
    Public g_AlertMethodByCountry As List(Of OmgeoAdapter.AlertMethodByCountry) = Nothing
    Public g_ConnectionString As String = ""
    ' Date text kept in settings (e.g. AgencyCurrCloseDate) and written into SQL, read with
    ' English month names: 05-Jan-2024.
    Public Const g_DefaultDateFormatString As String = "dd-MMM-yyyy"
    Public Const g_DefaultLocalization As String = "en-US"
    Public RS_FixService As FIXService.FIXServiceClient
    Public Sub InitialFixService()
        ' Fixed local endpoint; each call replaces RS_FixService with a new client.
        Dim endPointAddress As New EndpointAddress("http://localhost:8099/FixService")
        Dim RS_FixBindingWebsocket As New BasicHttpBinding()
        RS_FixService = New FIXService.FIXServiceClient(RS_FixBindingWebsocket, endPointAddress)
    End Sub

End Module

End Namespace
