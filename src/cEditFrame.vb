' Declares a COM member that reconnects a named frame to two named points.
Imports System.Runtime.InteropServices

<Guid("E1EBB47D-1B93-4B93-A010-26604126D7A8")> Public Interface cEditFrame

    <DispId(1)> Function ChangeConnectivity(Name As String, Point1 As String, Point2 As String) As Integer

End Interface
