' Guards web requests to the service by comparing their "SecToken" header with the key in the
' "RiskkSvc.AuthKey" app setting, and throws on a mismatch before the operation runs. It works as
' a WCF dispatch message inspector, and replies pass through untouched.
Imports System.ServiceModel
Imports System.ServiceModel.Activation
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Dispatcher
Imports System.ServiceModel.Web
Imports System.Web
Imports ValmeLor
Imports ValmeLor.BaseModels

Namespace RiskkSvc
    Public Class BaseService
        Implements IDispatchMessageInspector

        Protected Const _svcName As String = "RiskkSvc"

        Public Function AfterReceiveRequest(ByRef request As Message, ByVal channel As IClientChannel, ByVal instanceContext As InstanceContext) As Object Implements IDispatchMessageInspector.AfterReceiveRequest
            Dim SecToken As String = Nothing
            ' Calls without a web context skip the check entirely.
            If WebOperationContext.Current IsNot Nothing AndAlso WebOperationContext.Current.IncomingRequest IsNot Nothing Then
                SecToken = WebOperationContext.Current.IncomingRequest.Headers("SecToken")
                Dim svcAuthKey As String = CfgUtil.GetAppSetting(_svcName & ".AuthKey", "")
                ' VB's = and <> treat Nothing and "" alike, so a missing or empty setting turns
                ' the check off, and an absent header always fails it.
                If svcAuthKey <> vbNullString Then
                    If SecToken = vbNullString OrElse SecToken <> svcAuthKey Then
                        Throw New Exception("Attempted unauthorized access.")
                    End If
                End If
            End If

            ' We don't need to use the return type, so just return null
            Return Nothing
        End Function

        Public Sub BeforeSendReply(ByRef reply As Message, ByVal correlationState As Object) Implements IDispatchMessageInspector.BeforeSendReply

        End Sub
    End Class
End Namespace
