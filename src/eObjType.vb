Imports System.Runtime.InteropServices

<Guid("0116B3F5-1908-4605-B4CD-AC607C94430B")>
Public Enum eObjType As Integer
    ''' <summary>
    ''' Values match DispIds from 1 to 7; 0 names no object type.
    ''' </summary>
    <DispId(1)> Point = 1
    <DispId(2)> Frame = 2
    <DispId(3)> Cable = 3
    <DispId(4)> Tendon = 4
    <DispId(5)> Area = 5
    <DispId(6)> Solid = 6
    <DispId(7)> Link = 7
End Enum
