' Declares an empty interface whose Guid attribute pins its COM interface identity.
Imports System.Runtime.InteropServices

<Guid("91C54978-A0E8-4F53-9900-6195DDC120C6")>
Public Interface cPattern
End Interface
