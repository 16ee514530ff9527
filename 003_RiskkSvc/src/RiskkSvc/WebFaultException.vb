' Stand-in for the .NET Framework's System.ServiceModel.Web.WebFaultException and WebFaultException(Of T),
' which Mono's System.ServiceModel.Web lacks (RestAuthorizationManager and the client onboarding service
' throw them): a fault that carries an HTTP status, answered by RestAuthorizationBehavior. It lives in App,
' not in stubs/, because a separate assembly would clash with the reference assembly's type of that name.
Namespace System.ServiceModel.Web
    ''' <summary>
    ''' Stands in for the .NET Framework's WebFaultException, which Mono's System.ServiceModel.Web
    ''' lacks: a fault that answers with an HTTP status (RestAuthorizationBehavior answers it).
    ''' </summary>
    Public Class WebFaultException
        Inherits FaultException

        Public ReadOnly Property StatusCode As Net.HttpStatusCode
        ''' <summary>The call's context, whose outgoing headers the answer carries.</summary>
        Public ReadOnly Property Context As WebOperationContext = WebOperationContext.Current

        Public Sub New(ByVal statusCode As Net.HttpStatusCode)
            Me.New(statusCode.ToString(), statusCode)
        End Sub

        Protected Sub New(ByVal message As String, ByVal statusCode As Net.HttpStatusCode)
            MyBase.New(message)
            Me.StatusCode = statusCode
        End Sub
    End Class

    ''' <summary>The .NET Framework's WebFaultException(Of T), which Mono lacks: a WebFaultException with a detail.</summary>
    Public Class WebFaultException(Of T)
        Inherits WebFaultException

        Public ReadOnly Property Detail As T

        Public Sub New(ByVal detail As T, ByVal statusCode As Net.HttpStatusCode)
            MyBase.New(Convert.ToString(detail), statusCode)
            Me.Detail = detail
        End Sub
    End Class
End Namespace
