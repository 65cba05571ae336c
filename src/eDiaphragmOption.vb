' Selects a diaphragm option; values 1 to 3 equal their DispIds.
Imports System.Runtime.InteropServices

<Guid("4232ECA2-8065-4DEC-9F73-FA8594AEC206")>
Public Enum eDiaphragmOption As Integer
    <DispId(1)> Disconnect = 1
    <DispId(2)> FromShellObject = 2
    <DispId(3)> DefinedDiaphragm = 3
End Enum
