' Chooses which displacement or rotation component a bridge response reports; values 0 to 4, each
' DispId minus one.
Imports System.Runtime.InteropServices

<Guid("FFEC92A4-AE3E-4876-B3CB-AE16A2738421")>
Public Enum eBridgeResponseDisplDOF As Integer
    <DispId(1)> Vertical_Displacement = 0
    <DispId(2)> Transverse_Displacement = 1
    <DispId(3)> Longitudinal_Displacement = 2
    <DispId(4)> Longitudinal_Rotation = 3
    <DispId(5)> Avg_Longitudinal_Rotation = 4
End Enum
