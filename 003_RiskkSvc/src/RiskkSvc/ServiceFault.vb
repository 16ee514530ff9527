' Carries an error's message and stack trace as a data contract, so that both can be serialized
' back to a service caller through the two DataMember properties.
Namespace RiskkSvc
<System.Runtime.Serialization.DataContract()>
Public Class ServiceFault
    Private message As String
    Private StackTrace As String

    <System.Runtime.Serialization.DataMember()>
    Public Property StackTraceText() As String
        Get
            Return StackTrace
        End Get
        Set(ByVal Value As String)
            StackTrace = Value
        End Set
    End Property

    <System.Runtime.Serialization.DataMember()>
    Public Property MessageText() As String
        Get
            Return message
        End Get
        Set(ByVal Value As String)
            message = Value
        End Set
    End Property
End Class
End Namespace
