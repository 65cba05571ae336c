' Lists area design orientations for COM callers; values 1 to 5 equal their DispIds.
Imports System.Runtime.InteropServices

<Guid("5D0CD606-662A-4422-9F98-C27355B6450D")>
Public Enum eAreaDesignOrientation As Integer
    <DispId(1)> Wall = 1
    <DispId(2)> Floor = 2
    <DispId(3)> Ramp_DO_NOT_USE = 3
    <DispId(4)> Null = 4
    <DispId(5)> Other = 5
End Enum
