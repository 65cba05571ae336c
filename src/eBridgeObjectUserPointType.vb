' Classifies a bridge user point as general (0) or segmental tendon (1).
Imports System.Runtime.InteropServices

<Guid("EDE0F8FE-0493-4087-8E49-FD68EBE76618")>
Public Enum eBridgeObjectUserPointType As Integer
    <DispId(1)> General = 0
    <DispId(2)> SegmentalTendon = 1
End Enum
