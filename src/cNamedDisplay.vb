' Declares an empty interface whose Guid attribute fixes its COM identity.
Imports System.Runtime.InteropServices

<Guid("3B15B11F-4924-4EE3-A86F-7B40FD595AF8")>
Public Interface cNamedDisplay
End Interface
