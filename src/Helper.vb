''' <summary>
''' How every caller starts: Dim helper As cHelper = New Helper, then one of its calls hands back a
''' cOAPI for a host program. Each call returns a wOAPI: around the object it created in this
''' process, or in channel mode for a host program in another process or on another machine.
''' </summary>
Public Class Helper
    Implements cHelper

    ''' <summary>
    ''' This library's own API version, not lower than any version its adapters gate on.
    ''' </summary>
    Private Const OAPIVersion As Double = 2.014

    ''' <summary>
    ''' Loads the host program's file and creates its class that implements cOAPI. An assembly
    ''' that file needs is then found in its folder.
    ''' </summary>
    Public Function CreateObject(fullPath As String) As cOAPI Implements cHelper.CreateObject
        Dim hostFile As Reflection.Assembly = Reflection.Assembly.LoadFrom(fullPath)
        modOAPI.HostFolder = IO.Path.GetDirectoryName(IO.Path.GetFullPath(fullPath))
        Dim hostClass As Type = hostFile.GetTypes().First(Function(t) t.IsClass AndAlso Not t.IsAbstract AndAlso GetType(cOAPI).IsAssignableFrom(t))
        Return New wOAPI(Activator.CreateInstance(hostClass))
    End Function

    Public Function CreateObjectProgID(progID As String) As cOAPI Implements cHelper.CreateObjectProgID
        Return New wOAPI(Microsoft.VisualBasic.Interaction.CreateObject(progID))
    End Function

    Public Function GetOAPIVersionNumber() As Double Implements cHelper.GetOAPIVersionNumber
        Return OAPIVersion
    End Function

    ''' <summary>
    ''' Reaches the host program that registered itself with cOAPI.SetAsActiveObject on this
    ''' machine, by its type name.
    ''' </summary>
    Public Function GetObject(typeName As String) As cOAPI Implements cHelper.GetObject
        Return New wOAPI("ipc://" & typeName)
    End Function

    ''' <summary>
    ''' The same for the host program of one process, which also registered under its process id.
    ''' </summary>
    Public Function GetObjectProcess(typeName As String, pid As Integer) As cOAPI Implements cHelper.GetObjectProcess
        Return New wOAPI("ipc://" & typeName & "_" & pid)
    End Function

    Public Function CreateObjectHost(hostName As String, fullPath As String) As cOAPI Implements cHelper.CreateObjectHost
        Return CreateObjectHostPort(hostName, ServicePort, fullPath)
    End Function

    Public Function CreateObjectHostPort(hostName As String, portNumber As Integer, fullPath As String) As cOAPI Implements cHelper.CreateObjectHostPort
        Return AskService(hostName, portNumber, NameOf(CreateObject), fullPath)
    End Function

    Public Function CreateObjectProgIDHost(hostName As String, progID As String) As cOAPI Implements cHelper.CreateObjectProgIDHost
        Return CreateObjectProgIDHostPort(hostName, ServicePort, progID)
    End Function

    Public Function CreateObjectProgIDHostPort(hostName As String, portNumber As Integer, progID As String) As cOAPI Implements cHelper.CreateObjectProgIDHostPort
        Return AskService(hostName, portNumber, NameOf(CreateObjectProgID), progID)
    End Function

    Public Function GetObjectHost(hostName As String, progID As String) As cOAPI Implements cHelper.GetObjectHost
        Return GetObjectHostPort(hostName, ServicePort, progID)
    End Function

    Public Function GetObjectHostPort(hostName As String, portNumber As Integer, progID As String) As cOAPI Implements cHelper.GetObjectHostPort
        Return AskService(hostName, portNumber, NameOf(GetObject), progID)
    End Function

    ''' <summary>
    ''' The port the API service listens on where the caller gives none.
    ''' </summary>
    Private Const ServicePort As Integer = 11650

    ''' <summary>
    ''' Asks the API service on hostName to make the local call named there, with its argument, on
    ''' one line: "CALL&lt;tab&gt;ARGUMENT". The service answers "OK PORT/PATH", the channel at which
    ''' it publishes that host program's objects, or "ERROR MESSAGE".
    ''' </summary>
    Private Shared Function AskService(hostName As String, portNumber As Integer, callName As String, argument As String) As cOAPI
        Dim answer As String
        Using client As New Net.Sockets.TcpClient(hostName, portNumber), stream = client.GetStream()
            Dim writer As New IO.StreamWriter(stream) With {.AutoFlush = True}
            writer.WriteLine(callName & vbTab & argument)
            answer = New IO.StreamReader(stream).ReadLine()
        End Using
        If answer Is Nothing OrElse Not answer.StartsWith("OK ") Then Throw New InvalidOperationException("The API service on " & hostName & " refused " & callName & ": " & answer)
        Return New wOAPI("tcp://" & hostName & ":" & answer.Substring(3))
    End Function

End Class
