' Marks a bridge object as general (0) or segmental (1), each DispId minus one.
Imports System.Runtime.InteropServices

<Guid("065AEF2A-FF12-4BD1-AEB8-9CA47E9D30E6")>
Public Enum eBridgeObjectType As Integer
    <DispId(1)> General = 0
    <DispId(2)> Segmental = 1
End Enum
