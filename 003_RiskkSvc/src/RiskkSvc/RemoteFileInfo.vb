' WCF message contract for streamed file transfer: file name, option and user id travel as
' required SOAP headers, and the stream is the only body member.
Imports System.IO
Imports System.ServiceModel

Namespace RiskkSvc
    <MessageContract()>
    Public Class RemoteFileInfo

        Implements IDisposable

        <MessageHeader(MustUnderstand:=True)>
        Public FileName As String

        <MessageHeader(MustUnderstand:=True)>
        Public FileOption As String

        <MessageHeader(MustUnderstand:=True)>
        Public UserId As String

        <MessageBodyMember(Order:=1)>
        Public FileByteStream As Stream


        ''' <summary>
        ''' Closes the stream once and clears the field, so repeated calls do nothing.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If FileByteStream IsNot Nothing Then
                FileByteStream.Close()
                FileByteStream = Nothing
            End If
        End Sub

    End Class
End Namespace
