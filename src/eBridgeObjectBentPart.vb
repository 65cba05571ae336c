' Identifies a part of a bridge bent; values 1 to 4 equal their DispIds.
Imports System.Runtime.InteropServices

<Guid("95E62240-C6CE-444C-A180-4E25E943CCEF")>
Public Enum eBridgeObjectBentPart As Integer
    <DispId(1)> CapBeam = 1
    <DispId(2)> Column = 2
    <DispId(3)> Bearing = 3
    <DispId(4)> Wall = 4
End Enum
