' Picks a constraint axis X, Y, Z (1 to 3) or automatic (4).
Imports System.Runtime.InteropServices

<Guid("788A4A81-BC3C-40F0-9AB3-6CB927F74EB9")>
Public Enum eConstraintAxis As Integer
    <DispId(1)> X = 1
    <DispId(2)> Y = 2
    <DispId(3)> Z = 3
    <DispId(4)> AutoAxis = 4
End Enum
