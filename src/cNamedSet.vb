' Declares an empty interface; the Guid attribute fixes its COM interface identity.
Imports System.Runtime.InteropServices

<Guid("A8A51048-1172-47B1-81CE-C8D48999B687")>
Public Interface cNamedSet
End Interface
