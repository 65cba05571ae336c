' Selects which internal force or moment a bridge response reports; values 1 to 6 equal their
' DispIds, unlike the zero-based response enums.
Imports System.Runtime.InteropServices

<Guid("46D4D679-98B9-48D1-A332-4A1C5B7F0C3E")>
Public Enum eBridgeResponseForce As Integer
    <DispId(1)> Axial_Force_P = 1
    <DispId(2)> Shear_Vertical_V2 = 2
    <DispId(3)> Shear_Horizontal_V3 = 3
    <DispId(4)> Torsion_T = 4
    <DispId(5)> Moment_About_Vertical_Axis_M2 = 5
    <DispId(6)> Moment_About_Horizontal_Axis_M3 = 6
End Enum
