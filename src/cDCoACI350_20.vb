Imports System.Runtime.InteropServices

''' <summary>
''' A Guid-tagged COM interface with no members to call.
''' </summary>
<Guid("19F18BF9-D432-4D43-89D3-16D4A6A93DFF")>
Public Interface cDCoACI350_20
End Interface
