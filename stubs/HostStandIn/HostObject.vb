' Stand-in for the host program, not the host program itself: it keeps a model in memory and in
' the file it is told, answers the API's calls from that, and computes no analysis or design.
Imports System.Runtime.InteropServices
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels
Imports System.Runtime.Remoting.Channels.Ipc
Imports ETABSv1

''' <summary>
''' The host program's cOAPI. Its API version is the setting HOST_STANDIN_OAPI_VERSION, by default
''' the library's own. Started as a program, it registers itself as the active object and waits until ApplicationExit.
''' </summary>
<ProgId("HostStandIn.HostObject")>
Public Class HostObject
    Inherits MarshalByRefObject
    Implements cOAPI

    Private ReadOnly m_Model As New Model
    Private ReadOnly m_Version As Double
    Private m_Visible As Boolean
    Private m_Channels As New List(Of IChannel)
    Private m_Published As New List(Of MarshalByRefObject)
    Private ReadOnly m_Exited As New Threading.ManualResetEvent(False)

    Public Sub New()
        Dim setting As String = Environment.GetEnvironmentVariable("HOST_STANDIN_OAPI_VERSION")
        m_Version = If(String.IsNullOrEmpty(setting), New Helper().GetOAPIVersionNumber(), Double.Parse(setting, Globalization.CultureInfo.InvariantCulture))
    End Sub

    Public Shared Sub Main()
        Dim host As New HostObject
        host.ApplicationStart()
        If host.SetAsActiveObject() <> 0 Then Environment.Exit(1)
        Console.WriteLine("ready " & Process.GetCurrentProcess().Id)
        host.m_Exited.WaitOne()
        ' Lets the answer to ApplicationExit reach its caller before the process ends.
        Threading.Thread.Sleep(500)
        host.UnsetAsActiveObject()
    End Sub

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public ReadOnly Property SapModel As cSapModel Implements cOAPI.SapModel
        Get
            Return DirectCast(New ModelObjects(m_Model).GetTransparentProxy(), cSapModel)
        End Get
    End Property

    Public Function ApplicationStart() As Integer Implements cOAPI.ApplicationStart
        m_Visible = True
        Return 0
    End Function

    Public Function ApplicationExit(FileSave As Boolean) As Integer Implements cOAPI.ApplicationExit
        If FileSave AndAlso m_Model.FileCall("Save", {""}) <> 0 Then Return 1
        m_Visible = False
        m_Exited.Set()
        Return 0
    End Function

    Public Function Hide() As Integer Implements cOAPI.Hide
        m_Visible = False
        Return 0
    End Function

    Public Function Unhide() As Integer Implements cOAPI.Unhide
        m_Visible = True
        Return 0
    End Function

    Public Function Visible() As Boolean Implements cOAPI.Visible
        Return m_Visible
    End Function

    Public Function GetOAPIVersionNumber() As Double Implements cOAPI.GetOAPIVersionNumber
        Return m_Version
    End Function

    Public Function InternalExec(operation As Integer) As Integer Implements cOAPI.InternalExec
        Return 0
    End Function

    ''' <summary>
    ''' Publishes this object as cOAPI, and the model's objects under each interface's name, on the
    ''' channels that Helper.GetObject (ipc://TYPE) and Helper.GetObjectProcess (ipc://TYPE_PID)
    ''' look for, and on any other channel this process has registered.
    ''' </summary>
    Public Function SetAsActiveObject() As Integer Implements cOAPI.SetAsActiveObject
        If m_Published.Count > 0 Then Return 0
        Dim typeName As String = GetType(HostObject).FullName
        For Each portName In {typeName & "_" & Process.GetCurrentProcess().Id, typeName}
            Try
                Dim channel As New IpcServerChannel(portName, portName)
                ChannelServices.RegisterChannel(channel, False)
                m_Channels.Add(channel)
            Catch ex As RemotingException
                ' Another host program holds the plain type name; this one stays reachable by its id.
            End Try
        Next
        RemotingServices.Marshal(Me, NameOf(cOAPI), GetType(cOAPI))
        m_Published.Add(Me)
        For Each api In GetType(cOAPI).Assembly.GetExportedTypes().Where(Function(t) t.IsInterface AndAlso t IsNot GetType(cOAPI) AndAlso t IsNot GetType(cHelper))
            Dim objects = DirectCast(New ModelObjects(m_Model).GetTransparentProxy(), MarshalByRefObject)
            RemotingServices.Marshal(objects, api.Name, api)
            m_Published.Add(objects)
        Next
        Return 0
    End Function

    Public Function UnsetAsActiveObject() As Integer Implements cOAPI.UnsetAsActiveObject
        For Each published In m_Published
            RemotingServices.Disconnect(published)
        Next
        m_Published.Clear()
        For Each channel In m_Channels
            ChannelServices.UnregisterChannel(channel)
        Next
        m_Channels.Clear()
        Return 0
    End Function

End Class
