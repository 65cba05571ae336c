' Names force units, with 0 meaning not applicable; each value is its DispId minus one.
Imports System.Runtime.InteropServices

<Guid("7F88FEBC-46DD-4D38-957A-C1A24ED91743")>
Public Enum eForce As Integer
    <DispId(1)> NotApplicable = 0
    <DispId(2)> lb = 1
    <DispId(3)> kip = 2
    <DispId(4)> N = 3
    <DispId(5)> kN = 4
    <DispId(6)> kgf = 5
    <DispId(7)> tonf = 6
End Enum
