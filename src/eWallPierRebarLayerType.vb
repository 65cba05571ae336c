Imports System.Runtime.InteropServices

<Guid("0E1DDD59-2A4A-412F-A16F-59105122A414")>
Public Enum eWallPierRebarLayerType As Integer
    ''' <summary>
    ''' Values match DispIds from 1; a pier layer is either an end zone or distributed over the wall.
    ''' </summary>
    <DispId(1)> EndZone = 1
    <DispId(2)> Distributed = 2
End Enum
