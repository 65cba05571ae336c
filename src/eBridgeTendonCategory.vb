' Groups bridge tendons by role; values 0 to 4, each one below its DispId.
Imports System.Runtime.InteropServices

<Guid("A8B8C7EB-8332-42E6-AF52-FBF0D5361386")>
Public Enum eBridgeTendonCategory As Integer
    <DispId(1)> General = 0
    <DispId(2)> Cantilever = 1
    <DispId(3)> BottomSpan = 2
    <DispId(4)> TopSpan = 3
    <DispId(5)> Continuity = 4
End Enum
