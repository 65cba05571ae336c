Imports System.Runtime.InteropServices

''' <summary>
''' Declares nothing beyond its COM Guid.
''' </summary>
<Guid("216FDB6E-FCE6-413B-8EAA-64FCA58D41DA")>
Public Interface cGenRefLine
End Interface
