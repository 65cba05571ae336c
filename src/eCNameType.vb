' Says whether a name denotes a load case (0) or combination (1).
Imports System.Runtime.InteropServices

<Guid("C3F5A7E0-410B-48E8-8E05-EB4020A2DC6D")>
Public Enum eCNameType As Integer
    <DispId(1)> LoadCase = 0
    <DispId(2)> LoadCombo = 1
End Enum
