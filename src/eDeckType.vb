' Chooses a deck type; values 1 to 3 equal their DispIds.
Imports System.Runtime.InteropServices

<Guid("3BFE9204-F624-46B8-BEED-C3B626CA517F")>
Public Enum eDeckType As Integer
    <DispId(1)> Filled = 1
    <DispId(2)> Unfilled = 2
    <DispId(3)> SolidSlab = 3
End Enum
