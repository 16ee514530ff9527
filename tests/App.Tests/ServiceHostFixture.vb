Imports System.Net
Imports System.ServiceModel.Channels

''' <summary>
''' Starts the program as its Sub Main does, once for all tests: the SQL Server stand-in (stubs/SqlServer)
''' and FendarenServer.Run, each on a free port of this machine, every connection setting pointing at the
''' stand-in. Channel gives a client of one service over the wire, carrying the sessionHeader (user;IP)
''' the clients send. The exceptions the services shield from their callers are kept, so a test can see
''' where a call stopped.
''' </summary>
Public Class ServiceHostFixture
    Implements IDisposable

    Public Const User As String = "tester"
    Public ReadOnly Address As String
    Public ReadOnly Sql As New SqlServer.Server(0)
    Private ReadOnly r_Server As FendarenServer
    Private Shared ReadOnly r_Shielded As New List(Of String)

    Public Sub New()
        Dim r_Listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        r_Listener.Start()
        Address = "http://localhost:" & CType(r_Listener.LocalEndpoint, IPEndPoint).Port & "/DordeLor"
        r_Listener.Stop()
        Sql.Start()
        Dim v_sConnection As String = "Data Source=localhost," & Sql.Port & ";Initial Catalog=NewFendarenNet;User ID=riskk;Password=riskk;Enlist=false"
        Dim r_Settings = CType(GetType(FendarenServer).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing), Global.System.Configuration.ApplicationSettingsBase)
        r_Settings("BaseWebServiceAddress") = Address
        For Each r_Property As Global.System.Configuration.SettingsProperty In r_Settings.Properties
            If r_Property.Name.EndsWith("ConnectionString") OrElse r_Property.Name.Contains("ConnectionString") Then
                r_Settings(r_Property.Name) = v_sConnection
            End If
        Next
        FendarenCommon.ConnectionString = v_sConnection
        Diagnostics.Trace.Listeners.Add(New ShieldedListener)
        Threading.ThreadPool.SetMinThreads(200, 200)
        r_Server = New FendarenServer
        r_Server.Run(False)
    End Sub

    ''' <summary>A client of the service at Address/svcName.svc, over the binding FendarenServer serves it with.</summary>
    Public Function Channel(Of T)(ByVal v_sSvcName As String) As T
        Dim r_Binding As Binding
        If v_sSvcName = "SecurityService" Then
            r_Binding = New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue}
        Else
            r_Binding = New CustomBinding(New Microsoft.ServiceModel.Samples.GZipMessageEncodingBindingElement(New BinaryMessageEncodingBindingElement()), New HttpTransportBindingElement() With {.MaxReceivedMessageSize = Integer.MaxValue})
        End If
        r_Binding.SendTimeout = TimeSpan.FromMinutes(5)
        Return New ChannelFactory(Of T)(r_Binding, New EndpointAddress(Address & "/" & v_sSvcName & ".svc")).CreateChannel()
    End Function

    ''' <summary>Calls v_Call on the channel with the sessionHeader of User.</summary>
    Public Function [Call](Of T, TResult)(ByVal r_Channel As T, ByVal v_Call As Func(Of T, TResult)) As TResult
        Using New OperationContextScope(CType(r_Channel, IContextChannel))
            OperationContext.Current.OutgoingMessageHeaders.Add(MessageHeader.CreateHeader("sessionHeader", "", User))
            Return v_Call(r_Channel)
        End Using
    End Function

    ''' <summary>
    ''' Calls v_Call as User and asserts that meanwhile the SQL Server stand-in received, for each of
    ''' v_sStatements (regular expressions), a statement that matches it: the job sent its own statements.
    ''' Returns the server-side exception the call stopped on (as the shielded fault logged it), or Nothing.
    ''' </summary>
    Public Function AssertSends(Of T)(ByVal r_Channel As T, ByVal v_Call As Action(Of T), ByVal ParamArray v_sStatements() As String) As String
        Dim iFrom As Integer = Sql.Statements.Length
        Dim v_sStopped As String = Nothing
        Try
            [Call](r_Channel, Function(c) As Object
                                  v_Call(c)
                                  Return Nothing
                              End Function)
        Catch r_Fault As FaultException
            Dim v_sId As String = r_Fault.Message.Split(" "c).SkipWhile(Function(w) w <> "ID").Skip(1).FirstOrDefault()
            SyncLock r_Shielded
                v_sStopped = If(r_Shielded.LastOrDefault(Function(s) v_sId IsNot Nothing AndAlso s.Contains(v_sId)), r_Fault.Message)
            End SyncLock
        End Try
        Dim v_sSent = Sql.Statements.Skip(iFrom).ToArray()
        For Each v_sStatement In v_sStatements
            Assert.True(v_sSent.Any(Function(s) Text.RegularExpressions.Regex.IsMatch(s, v_sStatement)), v_sStatement & " was not sent; sent: " & String.Join(" | ", v_sSent))
        Next
        Return v_sStopped
    End Function

    ''' <summary>
    ''' Gives the SQL Server stand-in the rows of one table, view, function or procedure: v_sLines(0) holds its
    ''' column names, then one row a line, fields split by "|" (an empty one is NULL).
    ''' </summary>
    Public Sub Give(ByVal v_sName As String, ByVal ParamArray v_sLines() As String)
        Sql.SetRows(v_sName, String.Join(vbLf, v_sLines).Replace("|", vbTab))
    End Sub

    ''' <summary>
    ''' Gives v_sName the rows v_sLines as Give does, for a read into the typed table r_Table: each row also gets the
    ''' other columns r_Table allows no NULL in, with a plain value of their type, so the typed table takes the rows.
    ''' </summary>
    Public Sub Give(ByVal v_sName As String, ByVal r_Table As DataTable, ByVal ParamArray v_sLines() As String)
        Dim r_Rest = r_Table.Columns.Cast(Of DataColumn).Where(Function(c) Not c.AllowDBNull AndAlso Not v_sLines(0).Split("|"c).Contains(c.ColumnName)).ToArray()
        Dim Plain = Function(c As DataColumn) If(c.DataType Is GetType(String), "-", If(c.DataType Is GetType(Date), "2024-01-02", If(c.DataType Is GetType(Boolean), "False", "0")))
        Give(v_sName, v_sLines.Select(Function(l, i) l & String.Concat(r_Rest.Select(Function(c) "|" & If(i = 0, c.ColumnName, Plain(c))))).ToArray())
    End Sub

    ''' <summary>
    ''' Calls the member v_sName of r_Type, private ones too, on r_Target (Nothing for a Shared one) with
    ''' v_Args, throwing what it throws; ByRef results are left in v_Args.
    ''' </summary>
    Public Shared Function CallPrivate(ByVal r_Type As Type, ByVal r_Target As Object, ByVal v_sName As String, ByVal ParamArray v_Args() As Object) As Object
        Dim r_Method = r_Type.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance).
            Single(Function(m) m.Name = v_sName AndAlso m.GetParameters().Length = v_Args.Length)
        Try
            Return r_Method.Invoke(r_Target, v_Args)
        Catch ex As Reflection.TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        r_Server.StopService()
        Sql.Stop()
    End Sub

    Private Class ShieldedListener
        Inherits Diagnostics.TraceListener
        Public Overrides Sub Write(message As String)
        End Sub
        Public Overrides Sub WriteLine(message As String)
            SyncLock r_Shielded
                r_Shielded.Add(message)
            End SyncLock
        End Sub
    End Class
End Class

<CollectionDefinition("Service")>
Public Class ServiceCollection
    Implements ICollectionFixture(Of ServiceHostFixture)
End Class
