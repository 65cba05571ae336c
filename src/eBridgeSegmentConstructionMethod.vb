' Marks a bridge segment as precast (0) or cast in place (1).
Imports System.Runtime.InteropServices

<Guid("5F1EBCBD-C669-4D02-A27E-1E17E1BA1EC5")>
Public Enum eBridgeSegmentConstructionMethod As Integer
    <DispId(1)> Precast = 0
    <DispId(2)> CastInPlace = 1
End Enum
