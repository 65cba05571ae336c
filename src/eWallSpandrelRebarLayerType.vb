Imports System.Runtime.InteropServices

<Guid("59E2E113-A763-4965-B72D-F67043F53F30")>
Public Enum eWallSpandrelRebarLayerType As Integer
    ''' <summary>
    ''' Values match DispIds from 1; a spandrel layer lies along its top, its bottom, or is distributed.
    ''' </summary>
    <DispId(1)> Top = 1
    <DispId(2)> Bottom = 2
    <DispId(3)> Distributed = 3
End Enum
