' Declares an empty interface, given a fixed COM identity by its Guid attribute.
Imports System.Runtime.InteropServices

<Guid("84376318-F43F-4FC1-BDE1-75C567BAB827")>
Public Interface cOptions
End Interface
