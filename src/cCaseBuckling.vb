Imports System.Runtime.InteropServices

''' <summary>
''' Returned by cLoadCases.Buckling; the interface itself declares no members.
''' </summary>
<Guid("C5CBB9DA-7687-4F8B-8E55-B0768E78E1C9")>
Public Interface cCaseBuckling
End Interface
