' Chooses where on a bridge section a displacement is read, each value being its DispId minus one;
' web entries come in top, bottom, plain triples.
Imports System.Runtime.InteropServices

<Guid("0AC63A5A-8527-4316-BDD5-F1A6DB2757AB")>
Public Enum eBridgeResponseDisplLoc As Integer
    <DispId(1)> Web_Top = 0
    <DispId(2)> Web_Bottom = 1
    <DispId(3)> Web = 2
    <DispId(4)> Left_Web_Top = 3
    <DispId(5)> Left_Web_Bottom = 4
    <DispId(6)> Left_Web = 5
    <DispId(7)> Right_Web_Top = 6
    <DispId(8)> Right_Web_Bottom = 7
    <DispId(9)> Right_Web = 8
    <DispId(10)> Slab_Center = 9
End Enum
