' Selects which part of a bridge section a response covers; values 1 to 10 equal DispIds, and each
' All_ member is its single part plus four, e.g. Girder 2 and All_Girders 6.
Imports System.Runtime.InteropServices

<Guid("BE3CAC19-FDE0-4B46-A92D-E2C8AD2655F9")>
Public Enum eBridgeResponsePart As Integer
    <DispId(1)> Entire_Bridge_Section = 1
    <DispId(2)> Girder = 2
    <DispId(3)> Beam = 3
    <DispId(4)> Web = 4
    <DispId(5)> Slab = 5
    <DispId(6)> All_Girders = 6
    <DispId(7)> All_Beams = 7
    <DispId(8)> All_Webs = 8
    <DispId(9)> All_Slabs = 9
    <DispId(10)> Entire_Section_Plus_All_Girders = 10
End Enum
