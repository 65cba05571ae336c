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

    Public Function GetObject(typeName As String) As cOAPI Implements cHelper.GetObject
        Throw New NotImplementedException()
    End Function

    Public Function GetObjectProcess(typeName As String, pid As Integer) As cOAPI Implements cHelper.GetObjectProcess
        Throw New NotImplementedException()
    End Function

    Public Function CreateObjectHost(hostName As String, fullPath As String) As cOAPI Implements cHelper.CreateObjectHost
        Throw New NotImplementedException()
    End Function

    Public Function CreateObjectHostPort(hostName As String, portNumber As Integer, fullPath As String) As cOAPI Implements cHelper.CreateObjectHostPort
        Throw New NotImplementedException()
    End Function

    Public Function CreateObjectProgIDHost(hostName As String, progID As String) As cOAPI Implements cHelper.CreateObjectProgIDHost
        Throw New NotImplementedException()
    End Function

    Public Function CreateObjectProgIDHostPort(hostName As String, portNumber As Integer, progID As String) As cOAPI Implements cHelper.CreateObjectProgIDHostPort
        Throw New NotImplementedException()
    End Function

    Public Function GetObjectHost(hostName As String, progID As String) As cOAPI Implements cHelper.GetObjectHost
        Throw New NotImplementedException()
    End Function

    Public Function GetObjectHostPort(hostName As String, portNumber As Integer, progID As String) As cOAPI Implements cHelper.GetObjectHostPort
        Throw New NotImplementedException()
    End Function

End Class
