' Stand-in for the API service that starts or finds a host program on its machine for a caller on
' another one; not that service itself. It listens on a TCP port of this machine and does what
' Helper's Host calls ask with the library's own Helper.
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels
Imports System.Runtime.Remoting.Channels.Tcp
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports ETABSv1

''' <summary>
''' Usage: APIService.exe [PORT] (11650 by default). Each request is one line, "CALL&lt;tab&gt;ARGUMENT",
''' with CALL one of CreateObject, CreateObjectProgID and GetObject. The service makes that call
''' with Helper, publishes the API objects of the host program it got under "N/INTERFACE" on a TCP
''' channel of its own, and answers "OK CHANNELPORT/N", or "ERROR MESSAGE".
''' </summary>
Module APIService

    Private m_Connections As Integer

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 11650)
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim channelPort As Integer = DirectCast(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        ChannelServices.RegisterChannel(New TcpChannel(channelPort), False)
        Dim listener As New TcpListener(IPAddress.Any, port)
        listener.Start()
        Console.WriteLine("ready " & port)
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim request As String() = New IO.StreamReader(stream).ReadLine().Split({vbTab}, 2, StringSplitOptions.None)
                Dim writer As New IO.StreamWriter(stream) With {.AutoFlush = True}
                Try
                    writer.WriteLine("OK " & channelPort & "/" & Publish(LocalCall(request(0), request(1))))
                Catch ex As Exception
                    writer.WriteLine("ERROR " & ex.Message.Replace(vbCr, " ").Replace(vbLf, " "))
                End Try
            End Using
        Loop
    End Sub

    Private Function LocalCall(callName As String, argument As String) As cOAPI
        Dim helper As cHelper = New Helper
        Select Case callName
            Case "CreateObject" : Return helper.CreateObject(argument)
            Case "CreateObjectProgID" : Return helper.CreateObjectProgID(argument)
            Case "GetObject" : Return helper.GetObject(argument)
        End Select
        Throw New ArgumentException("unknown call " & callName)
    End Function

    ''' <summary>
    ''' Publishes the cOAPI and every API object under it, each under its interface's name.
    ''' </summary>
    Private Function Publish(oapi As cOAPI) As Integer
        Dim targets As New Dictionary(Of Type, Object)
        Collect(oapi, GetType(cOAPI), targets)
        m_Connections += 1
        For Each target In targets
            Dim forwarder = DirectCast(New Forwarder(target.Value).GetTransparentProxy(), MarshalByRefObject)
            RemotingServices.Marshal(forwarder, m_Connections & "/" & target.Key.Name, target.Key)
        Next
        Return m_Connections
    End Function

    Private Sub Collect(api As Object, apiType As Type, targets As Dictionary(Of Type, Object))
        If api Is Nothing OrElse targets.ContainsKey(apiType) Then Return
        targets(apiType) = api
        For Each prop In apiType.GetProperties().Where(Function(p) p.PropertyType.IsInterface)
            Collect(prop.GetValue(api), prop.PropertyType, targets)
        Next
    End Sub

    ''' <summary>
    ''' Hands each call that comes in over the channel to the object it stands for, ByRef
    ''' arguments included.
    ''' </summary>
    Private Class Forwarder
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly m_Target As Object

        Public Sub New(target As Object)
            MyBase.New(GetType(MarshalByRefObject))
            m_Target = target
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsInstanceOfType(m_Target)
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim callMessage = DirectCast(msg, IMethodCallMessage)
            Dim method = DirectCast(callMessage.MethodBase, MethodInfo)
            Dim args As Object() = callMessage.Args
            If Not method.DeclaringType.IsInstanceOfType(m_Target) Then
                Return New ReturnMessage(Nothing, args, args.Length, callMessage.LogicalCallContext, callMessage)
            End If
            Try
                Dim result As Object = method.Invoke(m_Target, args)
                If method.ReturnType.IsInterface Then result = Nothing
                Return New ReturnMessage(result, args, args.Length, callMessage.LogicalCallContext, callMessage)
            Catch ex As TargetInvocationException
                Return New ReturnMessage(ex.InnerException, callMessage)
            End Try
        End Function
    End Class

End Module
