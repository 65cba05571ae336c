Imports System.Runtime.InteropServices

''' <summary>
''' COM clients know this interface by its Guid; no members are declared.
''' </summary>
<Guid("6963AA5D-D968-4E5A-97DD-DAD3A7023436")>
Public Interface cAutoWindBridge
End Interface
