' Checks HTTP Basic credentials on each WCF REST request by decoding the Authorization header and
' comparing the user name and password with fixed values.
Imports System.Net
Imports System.Net.Http.Headers
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Web

Namespace RiskkSvc
    Public Class RestAuthorizationManager
        Inherits ServiceAuthorizationManager

        Protected Overrides Function CheckAccessCore(operationContext As OperationContext) As Boolean
            Dim authHeader As String = WebOperationContext.Current.IncomingRequest.Headers("Authorization")
            If (authHeader IsNot Nothing AndAlso authHeader <> String.Empty) Then
                ' A non-Basic scheme or invalid base64 is denied by returning False rather than by
                ' throwing.
                If Not authHeader.StartsWith("Basic ", StringComparison.OrdinalIgnoreCase) Then Return False
                Dim decoded As Byte()
                Try
                    decoded = Convert.FromBase64String(authHeader.Substring(6))
                Catch ex As FormatException
                    Return False
                End Try
                Dim svcCredentials As String() =
                    System.Text.ASCIIEncoding.ASCII.GetString(decoded).Split(":"c)
                ' The decoded text is split on every colon and only the first two pieces are
                ' compared, so a password containing a colon is compared only up to that colon. A
                ' value with no colon is denied.
                If svcCredentials.Length < 2 Then Return False
                Dim user = New With {
                    Key .Name = svcCredentials(0),
                    Key .Password = svcCredentials(1)
                    }
                If (user.Name = "<ADMIN_USER_NAME>" AndAlso user.Password = "<ADMIN_PASSWORD>") Then

                    Return True
                Else
                    'Return error status code.
                    Return False
                End If
            Else
                'Add WWW-Authenticate header to let the client know that 
                'Basic Authentication is expected. 
                WebOperationContext.Current.OutgoingResponse.Headers.
                          Add("WWW-Authenticate: Basic realm=""DordeLor""")
                ' Only a missing or empty header produces the 401 fault with the Basic challenge;
                ' wrong credentials just return False.
                Throw New WebFaultException(Net.HttpStatusCode.Unauthorized)
            End If
        End Function

    End Class
End Namespace
