' Identifies a part of a bridge foundation; values 1 to 4 equal their DispIds.
Imports System.Runtime.InteropServices

<Guid("B8086957-E00D-46BF-B2FE-9C5696E85758")>
Public Enum eBridgeObjectFoundationPart As Integer
    <DispId(1)> Footing = 1
    <DispId(2)> PileCap = 2
    <DispId(3)> Pile = 3
    <DispId(4)> FoundationSpring = 4
End Enum
