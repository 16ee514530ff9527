Namespace RiskkSvc
    ''' <summary>
    ''' The start: does IIS's part by opening every service through FendarenServer, then waits
    ''' until Enter is pressed on the console, or until the process is ended when there is no
    ''' console input.
    ''' </summary>
    Public Module Start
        Public Sub Main()
            ' Mono's WCF holds a pool thread for each listener of the open hosts: a larger pool
            ' keeps the first calls from waiting for it to grow.
            Threading.ThreadPool.SetMinThreads(200, 200)
            Dim r_Server As New FendarenServer
            r_Server.Run(True)
            If Console.ReadLine() Is Nothing Then
                Threading.Thread.Sleep(Threading.Timeout.Infinite)
            End If
            r_Server.StopService()
        End Sub
    End Module
End Namespace
