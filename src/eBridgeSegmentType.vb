' Classifies a bridge segment's role; values 0 to 3, each DispId minus one.
Imports System.Runtime.InteropServices

<Guid("27C2B92B-3189-4BD6-9B4E-C874AE1E74E1")>
Public Enum eBridgeSegmentType As Integer
    <DispId(1)> Rigid = 0
    <DispId(2)> PierTable = 1
    <DispId(3)> Segment = 2
    <DispId(4)> Closure = 3
End Enum
