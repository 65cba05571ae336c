Imports System.Runtime.InteropServices

<Guid("9954BE12-8CD6-4A19-AC06-711B97C20695")>
Public Enum eLoadPatternType As Integer
    ''' <summary>
    ''' Values match DispIds from 1 to 12; 0 names no pattern type.
    ''' </summary>
    <DispId(1)> Dead = 1
    <DispId(2)> SuperDead = 2
    <DispId(3)> Live = 3
    <DispId(4)> ReduceLive = 4
    <DispId(5)> Quake = 5
    <DispId(6)> Wind = 6
    <DispId(7)> Snow = 7
    <DispId(8)> Other = 8
    <DispId(9)> Move = 9
    <DispId(10)> Temperature = 10
    <DispId(11)> Rooflive = 11
    <DispId(12)> Notional = 12
End Enum
