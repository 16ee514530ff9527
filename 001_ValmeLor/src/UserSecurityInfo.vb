''' <summary>
''' Plain holder of a user's credentials, client IP and session timestamps.
''' </summary>
Public Class UserSecurityInfo
    Public U_ID As String
    Public Password As String
    Public NextAuthenticationTime As DateTime
    Public RequestTime As DateTime
    Public clientIPAddress As String
End Class
