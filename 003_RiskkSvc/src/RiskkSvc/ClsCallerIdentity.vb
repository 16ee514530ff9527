Imports System.Reflection
Imports System.Security.Principal
Imports System.ServiceModel

Namespace RiskkSvc
    ''' <summary>
    ''' The caller's user name that ServiceSecurityContext.Current.PrimaryIdentity.Name gives inside a
    ''' service call: the user part of the "sessionHeader" (user;IP address) the clients send with every
    ''' call, read from the call on the current thread. Empty outside a call or without the header.
    ''' Install puts it in place where the framework never sets ServiceSecurityContext.Current (Mono
    ''' keeps it in a static field it never writes, and gives every context an empty identity).
    ''' Where those fields are not there, Install does nothing.
    ''' </summary>
    Public Class ClsCallerIdentity
        Implements IIdentity
        Public ReadOnly Property Name As String Implements IIdentity.Name
            Get
                If OperationContext.Current Is Nothing OrElse OperationContext.Current.IncomingMessageHeaders.FindHeader("sessionHeader", "") < 0 Then
                    Return String.Empty
                End If
                Return OperationContext.Current.IncomingMessageHeaders.GetHeader(Of String)("sessionHeader", "").Split(";"c)(0)
            End Get
        End Property
        Public ReadOnly Property AuthenticationType As String Implements IIdentity.AuthenticationType
            Get
                Return "sessionHeader"
            End Get
        End Property
        Public ReadOnly Property IsAuthenticated As Boolean Implements IIdentity.IsAuthenticated
            Get
                Return Name <> String.Empty
            End Get
        End Property
        Public Shared Sub Install()
            Dim r_Current As FieldInfo = GetType(ServiceSecurityContext).GetField("current", BindingFlags.NonPublic Or BindingFlags.Static)
            Dim r_Identity As FieldInfo = GetType(ServiceSecurityContext).GetField("primary_identity", BindingFlags.NonPublic Or BindingFlags.Instance)
            If r_Current Is Nothing OrElse r_Identity Is Nothing Then
                Return
            End If
            Dim r_Context As New ServiceSecurityContext(New System.Collections.ObjectModel.ReadOnlyCollection(Of System.IdentityModel.Policy.IAuthorizationPolicy)(New List(Of System.IdentityModel.Policy.IAuthorizationPolicy)))
            r_Identity.SetValue(r_Context, New ClsCallerIdentity)
            r_Current.SetValue(Nothing, r_Context)
        End Sub
    End Class
End Namespace
