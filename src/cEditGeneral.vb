' Declares a COM member that moves by offsets DX, DY and DZ.
Imports System.Runtime.InteropServices

<Guid("09861929-E810-487A-9228-51B378FD3CDF")> Public Interface cEditGeneral

    <DispId(5)> Function Move(DX As Double, DY As Double, DZ As Double) As Integer

End Interface
