Imports System.Net
Imports System.Net.Sockets
Imports Xunit

''' <summary>
''' A host program outside the caller's process: the stand-in host program and the stand-in API
''' service, each started as another process on this machine and stopped at the end.
''' </summary>
Public Class RemoteTests
    Implements IDisposable

    Private ReadOnly m_Processes As New List(Of Process)

    ''' <summary>The API service in its own output folder, where the README starts it.</summary>
    Private Shared ReadOnly ServicePath As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory,
        "..", "..", "..", "..", "stubs", "APIService", "bin", New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).Parent.Name, "net48", "APIService.exe"))

    ''' <summary>Starts one of the stand-ins and waits until it says it is ready.</summary>
    Private Function Start(program As String, Optional arguments As String = "") As Process
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, program)
        Dim onMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
        Dim info As New ProcessStartInfo(If(onMono, "mono", path), If(onMono, """" & path & """ ", "") & arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Dim started As Process = Process.Start(info)
        m_Processes.Add(started)
        Assert.StartsWith("ready", started.StandardOutput.ReadLine())
        Return started
    End Function

    Private Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = DirectCast(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each started In m_Processes
            started.Kill()
            started.WaitForExit()
        Next
    End Sub

    ''' <summary>Puts a value into the model and reads it back.</summary>
    Private Shared Sub AssertReachesTheModel(api As cOAPI)
        Dim name As String = "", x, y, z As Double
        Assert.Equal(0, api.SapModel.PointObj.AddCartesian(4.0, 5.0, 6.0, name))
        Assert.Equal(0, api.SapModel.PointObj.GetCoordCartesian(name, x, y, z))
        Assert.Equal({4.0, 5.0, 6.0}, {x, y, z})
    End Sub

    <Fact>
    Public Sub GetObjectAttachesToARunningHostProgram()
        Start("HostStandIn.exe")
        Dim api As cOAPI = New Helper().GetObject("HostStandIn.HostObject")
        AssertReachesTheModel(api)
        HelperTests.AssertAdaptersBelow(api, GetType(cOAPI), "cOAPI")
    End Sub

    <Fact>
    Public Sub GetObjectProcessAttachesToThatProcessOnly()
        Dim host As Process = Start("HostStandIn.exe")
        AssertReachesTheModel(New Helper().GetObjectProcess("HostStandIn.HostObject", host.Id))
        Assert.ThrowsAny(Of Exception)(Function() New Helper().GetObjectProcess("HostStandIn.HostObject", host.Id + 1))
    End Sub

    <Fact>
    Public Sub CreateObjectHostPortStartsAHostProgramThroughTheService()
        Dim port As Integer = FreePort()
        Start(ServicePath, port.ToString())
        AssertReachesTheModel(New Helper().CreateObjectHostPort("localhost", port, JobTests.HostPath))
    End Sub

    <Fact>
    Public Sub CreateObjectProgIDHostPortStartsAHostProgramThroughTheService()
        Dim port As Integer = FreePort()
        Start(ServicePath, port.ToString())
        AssertReachesTheModel(New Helper().CreateObjectProgIDHostPort("localhost", port, "HostStandIn.HostObject"))
    End Sub

    <Fact>
    Public Sub GetObjectHostPortFindsARunningHostProgramThroughTheService()
        Dim port As Integer = FreePort()
        Start("HostStandIn.exe")
        Start(ServicePath, port.ToString())
        AssertReachesTheModel(New Helper().GetObjectHostPort("localhost", port, "HostStandIn.HostObject"))
    End Sub

End Class
