' Defines a JSON-bound record of an event and reason, and gives the RiskkSvc service its own name
' constant.
Imports System.Data.SqlClient
Imports System.IdentityModel.Tokens
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.ServiceModel.Web
Imports DevExpress.Docs
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports Newtonsoft.Json
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO
Imports ValmeLor
Imports ValmeLor.BaseModels
Imports ValmeLor.Syndication
Imports WeknowUdont

Namespace RiskkSvc
Public Class SendGridStatus
    ''' <summary>
    ''' Maps the JSON key "event" onto _event, because Event is a reserved word in Visual Basic.
    ''' </summary>
    <JsonProperty("event")>
    Public Property _event As String
    Public Property reason As String
End Class

Partial Public Class RiskkSvc
    Inherits BaseService

    ''' <summary>
    ''' Shadows hides rather than overrides any same-named BaseService member, so code typed as
    ''' BaseService won't see this value.
    ''' </summary>
    Protected Shadows Const _svcName As String = "RiskkSvc"
End Class
End Namespace
