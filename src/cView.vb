Imports System.Runtime.InteropServices

<Guid("5FB42B0B-98E2-46E0-B18E-713451304D9E")>
Public Interface cView

    ''' <summary>
    ''' Window defaults to 0 and Zoom to True; RefreshWindow takes the same optional Window.
    ''' </summary>
    <DispId(1)>
    Function RefreshView(Optional ByVal Window As Integer = 0, Optional ByVal Zoom As Boolean = True) As Integer

    <DispId(2)>
    Function RefreshWindow(Optional ByVal Window As Integer = 0) As Integer

End Interface
