' Lists frame design orientations; values 1 to 5 equal their DispIds, as in
' eAreaDesignOrientation.
Imports System.Runtime.InteropServices

<Guid("E6B3C8D0-4E3F-443E-AD49-057E442785AC")>
Public Enum eFrameDesignOrientation As Integer
    <DispId(1)> Column = 1
    <DispId(2)> Beam = 2
    <DispId(3)> Brace = 3
    <DispId(4)> Null = 4
    <DispId(5)> Other = 5
End Enum
