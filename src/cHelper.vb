' Declares the COM entry points that yield cOAPI objects. Some create a new instance and some
' attach to an existing one, each identified by full path, type name, ProgID or process id.
' Variants add a host name and a port number.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("0E971131-D37C-4F86-AC29-EED9447FDD16")> _
Public Interface cHelper
    
    <System.Runtime.InteropServices.DispId(1)> _
    Function CreateObject(ByVal fullPath As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(2)> _
    Function GetObject(ByVal typeName As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(3)> _
    Function CreateObjectProgID(ByVal progID As String) As cOAPI
    
    ''' <summary>
    ''' Unlike every other member, this returns a Double and takes no arguments.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> _
    Function GetOAPIVersionNumber() As Double
    
    ''' <summary>
    ''' The Host and HostPort variants take the same final argument as their local forms, with
    ''' hostName placed first and, in the Port forms, portNumber placed second.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> _
    Function CreateObjectHost(ByVal hostName As String, ByVal fullPath As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(6)> _
    Function CreateObjectHostPort(ByVal hostName As String, ByVal portNumber As Integer, ByVal fullPath As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(7)> _
    Function CreateObjectProgIDHost(ByVal hostName As String, ByVal progID As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(8)> _
    Function CreateObjectProgIDHostPort(ByVal hostName As String, ByVal portNumber As Integer, ByVal progID As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetObjectHost(ByVal hostName As String, ByVal progID As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(10)> _
    Function GetObjectHostPort(ByVal hostName As String, ByVal portNumber As Integer, ByVal progID As String) As cOAPI
    
    <System.Runtime.InteropServices.DispId(11)> _
    Function GetObjectProcess(ByVal typeName As String, ByVal pid As Integer) As cOAPI
    
End Interface
